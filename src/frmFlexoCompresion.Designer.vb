<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFlexoCompresion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFlexoCompresion))
        Me.pbxTexto = New System.Windows.Forms.PictureBox()
        Me.pbxTexto3 = New System.Windows.Forms.PictureBox()
        Me.pbxTexto2 = New System.Windows.Forms.PictureBox()
        Me.pbxTexto1PDelta = New System.Windows.Forms.PictureBox()
        Me.pbxTexto4 = New System.Windows.Forms.PictureBox()
        Me.pbxTexto4PDeltaGrande = New System.Windows.Forms.PictureBox()
        Me.pbxTexto3PDelta = New System.Windows.Forms.PictureBox()
        Me.pbxTexto2PDeltaChica = New System.Windows.Forms.PictureBox()
        Me.pbxTabla = New System.Windows.Forms.PictureBox()
        Me.lblPr = New System.Windows.Forms.Label()
        Me.txtPr = New System.Windows.Forms.TextBox()
        Me.lblcmPr = New System.Windows.Forms.Label()
        Me.txtMry = New System.Windows.Forms.TextBox()
        Me.lblcmMrx = New System.Windows.Forms.Label()
        Me.txtMrx = New System.Windows.Forms.TextBox()
        Me.lblcmMry = New System.Windows.Forms.Label()
        Me.lblMrx = New System.Windows.Forms.Label()
        Me.lblMry = New System.Windows.Forms.Label()
        Me.lblPc = New System.Windows.Forms.Label()
        Me.lblMcy = New System.Windows.Forms.Label()
        Me.txtPc = New System.Windows.Forms.TextBox()
        Me.lblMcx = New System.Windows.Forms.Label()
        Me.lblcmPc = New System.Windows.Forms.Label()
        Me.lblcmMcy = New System.Windows.Forms.Label()
        Me.txtMcy = New System.Windows.Forms.TextBox()
        Me.txtMcx = New System.Windows.Forms.TextBox()
        Me.lblcmMcx = New System.Windows.Forms.Label()
        Me.lblResistencias = New System.Windows.Forms.Label()
        Me.lblDisponibles = New System.Windows.Forms.Label()
        Me.txtPrPc = New System.Windows.Forms.TextBox()
        Me.pbxPrPc = New System.Windows.Forms.PictureBox()
        Me.txtSuma1 = New System.Windows.Forms.TextBox()
        Me.pbxSuma1 = New System.Windows.Forms.PictureBox()
        Me.txtSuma2 = New System.Windows.Forms.TextBox()
        Me.pbxSuma2 = New System.Windows.Forms.PictureBox()
        Me.btnAdelante = New System.Windows.Forms.Button()
        Me.lblRelacion = New System.Windows.Forms.Label()
        Me.pbxEjemploSegundo = New System.Windows.Forms.PictureBox()
        Me.pbxEjemploPrimero = New System.Windows.Forms.PictureBox()
        Me.pbxSuma2SinY = New System.Windows.Forms.PictureBox()
        Me.pbxSuma1Siny = New System.Windows.Forms.PictureBox()
        Me.btnTexto = New System.Windows.Forms.Button()
        Me.pbxEjemplo = New System.Windows.Forms.PictureBox()
        Me.txtMryInt = New System.Windows.Forms.TextBox()
        Me.lblcmMrxInt = New System.Windows.Forms.Label()
        Me.txtMrxInt = New System.Windows.Forms.TextBox()
        Me.lblcmMryInt = New System.Windows.Forms.Label()
        Me.txtPrInt = New System.Windows.Forms.TextBox()
        Me.lblcmPrInt = New System.Windows.Forms.Label()
        Me.txtPcInt = New System.Windows.Forms.TextBox()
        Me.lblcmPcInt = New System.Windows.Forms.Label()
        Me.txtMcyInt = New System.Windows.Forms.TextBox()
        Me.lblcmMcyInt = New System.Windows.Forms.Label()
        Me.txtMcxInt = New System.Windows.Forms.TextBox()
        Me.lblcmMcxInt = New System.Windows.Forms.Label()
        Me.txtSuma3 = New System.Windows.Forms.TextBox()
        Me.lblLetreroSuma3 = New System.Windows.Forms.Label()
        Me.pbxTextoFueraPlano = New System.Windows.Forms.PictureBox()
        Me.pbxEjem1SinY = New System.Windows.Forms.PictureBox()
        Me.pbxEjem2SinY = New System.Windows.Forms.PictureBox()
        Me.btnEjemplo = New System.Windows.Forms.Button()
        Me.pbxPrPcMenor = New System.Windows.Forms.PictureBox()
        Me.pbxPrPCMayor = New System.Windows.Forms.PictureBox()
        Me.lblLetreroInicial = New System.Windows.Forms.Label()
        Me.lblLetreroSumas = New System.Windows.Forms.Label()
        CType(Me.pbxTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto1PDelta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto4PDeltaGrande, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto3PDelta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto2PDeltaChica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPrPc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSuma1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSuma2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEjemploSegundo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEjemploPrimero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSuma2SinY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSuma1Siny, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEjemplo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoFueraPlano, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEjem1SinY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEjem2SinY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPrPcMenor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPrPCMayor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbxTexto
        '
        Me.pbxTexto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTexto.Image = CType(resources.GetObject("pbxTexto.Image"), System.Drawing.Image)
        Me.pbxTexto.Location = New System.Drawing.Point(0, 10)
        Me.pbxTexto.Name = "pbxTexto"
        Me.pbxTexto.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto.TabIndex = 80
        Me.pbxTexto.TabStop = False
        '
        'pbxTexto3
        '
        Me.pbxTexto3.Image = CType(resources.GetObject("pbxTexto3.Image"), System.Drawing.Image)
        Me.pbxTexto3.Location = New System.Drawing.Point(93, 429)
        Me.pbxTexto3.Name = "pbxTexto3"
        Me.pbxTexto3.Size = New System.Drawing.Size(15, 15)
        Me.pbxTexto3.TabIndex = 94
        Me.pbxTexto3.TabStop = False
        Me.pbxTexto3.Visible = False
        '
        'pbxTexto2
        '
        Me.pbxTexto2.Image = CType(resources.GetObject("pbxTexto2.Image"), System.Drawing.Image)
        Me.pbxTexto2.Location = New System.Drawing.Point(70, 429)
        Me.pbxTexto2.Name = "pbxTexto2"
        Me.pbxTexto2.Size = New System.Drawing.Size(15, 15)
        Me.pbxTexto2.TabIndex = 93
        Me.pbxTexto2.TabStop = False
        Me.pbxTexto2.Visible = False
        '
        'pbxTexto1PDelta
        '
        Me.pbxTexto1PDelta.Image = CType(resources.GetObject("pbxTexto1PDelta.Image"), System.Drawing.Image)
        Me.pbxTexto1PDelta.Location = New System.Drawing.Point(139, 429)
        Me.pbxTexto1PDelta.Name = "pbxTexto1PDelta"
        Me.pbxTexto1PDelta.Size = New System.Drawing.Size(15, 15)
        Me.pbxTexto1PDelta.TabIndex = 96
        Me.pbxTexto1PDelta.TabStop = False
        Me.pbxTexto1PDelta.Visible = False
        '
        'pbxTexto4
        '
        Me.pbxTexto4.Image = CType(resources.GetObject("pbxTexto4.Image"), System.Drawing.Image)
        Me.pbxTexto4.Location = New System.Drawing.Point(116, 429)
        Me.pbxTexto4.Name = "pbxTexto4"
        Me.pbxTexto4.Size = New System.Drawing.Size(15, 15)
        Me.pbxTexto4.TabIndex = 95
        Me.pbxTexto4.TabStop = False
        Me.pbxTexto4.Visible = False
        '
        'pbxTexto4PDeltaGrande
        '
        Me.pbxTexto4PDeltaGrande.Image = CType(resources.GetObject("pbxTexto4PDeltaGrande.Image"), System.Drawing.Image)
        Me.pbxTexto4PDeltaGrande.Location = New System.Drawing.Point(214, 429)
        Me.pbxTexto4PDeltaGrande.Name = "pbxTexto4PDeltaGrande"
        Me.pbxTexto4PDeltaGrande.Size = New System.Drawing.Size(15, 15)
        Me.pbxTexto4PDeltaGrande.TabIndex = 99
        Me.pbxTexto4PDeltaGrande.TabStop = False
        Me.pbxTexto4PDeltaGrande.Visible = False
        '
        'pbxTexto3PDelta
        '
        Me.pbxTexto3PDelta.Image = CType(resources.GetObject("pbxTexto3PDelta.Image"), System.Drawing.Image)
        Me.pbxTexto3PDelta.Location = New System.Drawing.Point(191, 429)
        Me.pbxTexto3PDelta.Name = "pbxTexto3PDelta"
        Me.pbxTexto3PDelta.Size = New System.Drawing.Size(15, 15)
        Me.pbxTexto3PDelta.TabIndex = 98
        Me.pbxTexto3PDelta.TabStop = False
        Me.pbxTexto3PDelta.Visible = False
        '
        'pbxTexto2PDeltaChica
        '
        Me.pbxTexto2PDeltaChica.Image = CType(resources.GetObject("pbxTexto2PDeltaChica.Image"), System.Drawing.Image)
        Me.pbxTexto2PDeltaChica.Location = New System.Drawing.Point(168, 429)
        Me.pbxTexto2PDeltaChica.Name = "pbxTexto2PDeltaChica"
        Me.pbxTexto2PDeltaChica.Size = New System.Drawing.Size(15, 15)
        Me.pbxTexto2PDeltaChica.TabIndex = 97
        Me.pbxTexto2PDeltaChica.TabStop = False
        Me.pbxTexto2PDeltaChica.Visible = False
        '
        'pbxTabla
        '
        Me.pbxTabla.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTabla.Image = CType(resources.GetObject("pbxTabla.Image"), System.Drawing.Image)
        Me.pbxTabla.Location = New System.Drawing.Point(445, 10)
        Me.pbxTabla.Name = "pbxTabla"
        Me.pbxTabla.Size = New System.Drawing.Size(10, 10)
        Me.pbxTabla.TabIndex = 100
        Me.pbxTabla.TabStop = False
        Me.pbxTabla.Visible = False
        '
        'lblPr
        '
        Me.lblPr.BackColor = System.Drawing.Color.White
        Me.lblPr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPr.Location = New System.Drawing.Point(507, 81)
        Me.lblPr.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPr.Name = "lblPr"
        Me.lblPr.Size = New System.Drawing.Size(50, 21)
        Me.lblPr.TabIndex = 182
        Me.lblPr.Text = "Pr ="
        Me.lblPr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPr.Visible = False
        '
        'txtPr
        '
        Me.txtPr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPr.Location = New System.Drawing.Point(558, 71)
        Me.txtPr.Multiline = True
        Me.txtPr.Name = "txtPr"
        Me.txtPr.Size = New System.Drawing.Size(56, 21)
        Me.txtPr.TabIndex = 184
        Me.txtPr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPr.Visible = False
        '
        'lblcmPr
        '
        Me.lblcmPr.BackColor = System.Drawing.Color.White
        Me.lblcmPr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmPr.Location = New System.Drawing.Point(615, 71)
        Me.lblcmPr.Name = "lblcmPr"
        Me.lblcmPr.Size = New System.Drawing.Size(45, 21)
        Me.lblcmPr.TabIndex = 183
        Me.lblcmPr.Text = "Ton"
        Me.lblcmPr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmPr.Visible = False
        '
        'txtMry
        '
        Me.txtMry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMry.Location = New System.Drawing.Point(558, 175)
        Me.txtMry.Multiline = True
        Me.txtMry.Name = "txtMry"
        Me.txtMry.Size = New System.Drawing.Size(56, 21)
        Me.txtMry.TabIndex = 190
        Me.txtMry.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMry.Visible = False
        '
        'lblcmMrx
        '
        Me.lblcmMrx.BackColor = System.Drawing.Color.White
        Me.lblcmMrx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMrx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMrx.Location = New System.Drawing.Point(615, 124)
        Me.lblcmMrx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMrx.Name = "lblcmMrx"
        Me.lblcmMrx.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMrx.TabIndex = 186
        Me.lblcmMrx.Text = "Ton-m"
        Me.lblcmMrx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMrx.Visible = False
        '
        'txtMrx
        '
        Me.txtMrx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMrx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMrx.Location = New System.Drawing.Point(558, 124)
        Me.txtMrx.Multiline = True
        Me.txtMrx.Name = "txtMrx"
        Me.txtMrx.Size = New System.Drawing.Size(56, 21)
        Me.txtMrx.TabIndex = 189
        Me.txtMrx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMrx.Visible = False
        '
        'lblcmMry
        '
        Me.lblcmMry.BackColor = System.Drawing.Color.White
        Me.lblcmMry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMry.Location = New System.Drawing.Point(615, 175)
        Me.lblcmMry.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMry.Name = "lblcmMry"
        Me.lblcmMry.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMry.TabIndex = 188
        Me.lblcmMry.Text = "Ton-m"
        Me.lblcmMry.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMry.Visible = False
        '
        'lblMrx
        '
        Me.lblMrx.BackColor = System.Drawing.Color.White
        Me.lblMrx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMrx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMrx.Location = New System.Drawing.Point(506, 134)
        Me.lblMrx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMrx.Name = "lblMrx"
        Me.lblMrx.Size = New System.Drawing.Size(50, 21)
        Me.lblMrx.TabIndex = 185
        Me.lblMrx.Text = "Mrx ="
        Me.lblMrx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMrx.Visible = False
        '
        'lblMry
        '
        Me.lblMry.BackColor = System.Drawing.Color.White
        Me.lblMry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMry.Location = New System.Drawing.Point(506, 185)
        Me.lblMry.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMry.Name = "lblMry"
        Me.lblMry.Size = New System.Drawing.Size(50, 21)
        Me.lblMry.TabIndex = 187
        Me.lblMry.Text = "Mry ="
        Me.lblMry.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMry.Visible = False
        '
        'lblPc
        '
        Me.lblPc.BackColor = System.Drawing.Color.White
        Me.lblPc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPc.Location = New System.Drawing.Point(709, 80)
        Me.lblPc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPc.Name = "lblPc"
        Me.lblPc.Size = New System.Drawing.Size(50, 21)
        Me.lblPc.TabIndex = 197
        Me.lblPc.Text = "Pc ="
        Me.lblPc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPc.Visible = False
        '
        'lblMcy
        '
        Me.lblMcy.BackColor = System.Drawing.Color.White
        Me.lblMcy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMcy.Location = New System.Drawing.Point(711, 185)
        Me.lblMcy.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMcy.Name = "lblMcy"
        Me.lblMcy.Size = New System.Drawing.Size(50, 21)
        Me.lblMcy.TabIndex = 193
        Me.lblMcy.Text = "Mcy ="
        Me.lblMcy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMcy.Visible = False
        '
        'txtPc
        '
        Me.txtPc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPc.Location = New System.Drawing.Point(760, 71)
        Me.txtPc.Multiline = True
        Me.txtPc.Name = "txtPc"
        Me.txtPc.Size = New System.Drawing.Size(56, 21)
        Me.txtPc.TabIndex = 199
        Me.txtPc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPc.Visible = False
        '
        'lblMcx
        '
        Me.lblMcx.BackColor = System.Drawing.Color.White
        Me.lblMcx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMcx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMcx.Location = New System.Drawing.Point(709, 134)
        Me.lblMcx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMcx.Name = "lblMcx"
        Me.lblMcx.Size = New System.Drawing.Size(50, 21)
        Me.lblMcx.TabIndex = 191
        Me.lblMcx.Text = "Mcx ="
        Me.lblMcx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMcx.Visible = False
        '
        'lblcmPc
        '
        Me.lblcmPc.BackColor = System.Drawing.Color.White
        Me.lblcmPc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmPc.Location = New System.Drawing.Point(817, 71)
        Me.lblcmPc.Name = "lblcmPc"
        Me.lblcmPc.Size = New System.Drawing.Size(45, 21)
        Me.lblcmPc.TabIndex = 198
        Me.lblcmPc.Text = "Ton"
        Me.lblcmPc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmPc.Visible = False
        '
        'lblcmMcy
        '
        Me.lblcmMcy.BackColor = System.Drawing.Color.White
        Me.lblcmMcy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMcy.Location = New System.Drawing.Point(817, 175)
        Me.lblcmMcy.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMcy.Name = "lblcmMcy"
        Me.lblcmMcy.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMcy.TabIndex = 194
        Me.lblcmMcy.Text = "Ton-m"
        Me.lblcmMcy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMcy.Visible = False
        '
        'txtMcy
        '
        Me.txtMcy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMcy.Location = New System.Drawing.Point(760, 175)
        Me.txtMcy.Multiline = True
        Me.txtMcy.Name = "txtMcy"
        Me.txtMcy.Size = New System.Drawing.Size(56, 21)
        Me.txtMcy.TabIndex = 196
        Me.txtMcy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMcy.Visible = False
        '
        'txtMcx
        '
        Me.txtMcx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMcx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMcx.Location = New System.Drawing.Point(760, 124)
        Me.txtMcx.Multiline = True
        Me.txtMcx.Name = "txtMcx"
        Me.txtMcx.Size = New System.Drawing.Size(56, 21)
        Me.txtMcx.TabIndex = 195
        Me.txtMcx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMcx.Visible = False
        '
        'lblcmMcx
        '
        Me.lblcmMcx.BackColor = System.Drawing.Color.White
        Me.lblcmMcx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMcx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMcx.Location = New System.Drawing.Point(817, 124)
        Me.lblcmMcx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMcx.Name = "lblcmMcx"
        Me.lblcmMcx.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMcx.TabIndex = 192
        Me.lblcmMcx.Text = "Ton-m"
        Me.lblcmMcx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMcx.Visible = False
        '
        'lblResistencias
        '
        Me.lblResistencias.BackColor = System.Drawing.Color.DarkBlue
        Me.lblResistencias.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblResistencias.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResistencias.ForeColor = System.Drawing.Color.White
        Me.lblResistencias.Location = New System.Drawing.Point(507, 17)
        Me.lblResistencias.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblResistencias.Name = "lblResistencias"
        Me.lblResistencias.Size = New System.Drawing.Size(164, 35)
        Me.lblResistencias.TabIndex = 252
        Me.lblResistencias.Text = "Resistencias requeridas"
        Me.lblResistencias.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResistencias.Visible = False
        '
        'lblDisponibles
        '
        Me.lblDisponibles.BackColor = System.Drawing.Color.DarkBlue
        Me.lblDisponibles.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDisponibles.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisponibles.ForeColor = System.Drawing.Color.White
        Me.lblDisponibles.Location = New System.Drawing.Point(704, 17)
        Me.lblDisponibles.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblDisponibles.Name = "lblDisponibles"
        Me.lblDisponibles.Size = New System.Drawing.Size(163, 35)
        Me.lblDisponibles.TabIndex = 253
        Me.lblDisponibles.Text = "Resistencias disponibles"
        Me.lblDisponibles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDisponibles.Visible = False
        '
        'txtPrPc
        '
        Me.txtPrPc.BackColor = System.Drawing.Color.White
        Me.txtPrPc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrPc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrPc.Location = New System.Drawing.Point(779, 309)
        Me.txtPrPc.Name = "txtPrPc"
        Me.txtPrPc.ReadOnly = True
        Me.txtPrPc.Size = New System.Drawing.Size(49, 21)
        Me.txtPrPc.TabIndex = 284
        Me.txtPrPc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPrPc.Visible = False
        '
        'pbxPrPc
        '
        Me.pbxPrPc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxPrPc.Image = CType(resources.GetObject("pbxPrPc.Image"), System.Drawing.Image)
        Me.pbxPrPc.Location = New System.Drawing.Point(736, 295)
        Me.pbxPrPc.Name = "pbxPrPc"
        Me.pbxPrPc.Size = New System.Drawing.Size(41, 52)
        Me.pbxPrPc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxPrPc.TabIndex = 282
        Me.pbxPrPc.TabStop = False
        Me.pbxPrPc.Visible = False
        '
        'txtSuma1
        '
        Me.txtSuma1.BackColor = System.Drawing.Color.White
        Me.txtSuma1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuma1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSuma1.Location = New System.Drawing.Point(820, 388)
        Me.txtSuma1.Name = "txtSuma1"
        Me.txtSuma1.ReadOnly = True
        Me.txtSuma1.Size = New System.Drawing.Size(60, 21)
        Me.txtSuma1.TabIndex = 287
        Me.txtSuma1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSuma1.Visible = False
        '
        'pbxSuma1
        '
        Me.pbxSuma1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxSuma1.Image = CType(resources.GetObject("pbxSuma1.Image"), System.Drawing.Image)
        Me.pbxSuma1.Location = New System.Drawing.Point(608, 370)
        Me.pbxSuma1.Name = "pbxSuma1"
        Me.pbxSuma1.Size = New System.Drawing.Size(210, 58)
        Me.pbxSuma1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxSuma1.TabIndex = 285
        Me.pbxSuma1.TabStop = False
        Me.pbxSuma1.Visible = False
        '
        'txtSuma2
        '
        Me.txtSuma2.BackColor = System.Drawing.Color.White
        Me.txtSuma2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuma2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSuma2.Location = New System.Drawing.Point(817, 474)
        Me.txtSuma2.Name = "txtSuma2"
        Me.txtSuma2.ReadOnly = True
        Me.txtSuma2.Size = New System.Drawing.Size(60, 21)
        Me.txtSuma2.TabIndex = 290
        Me.txtSuma2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSuma2.Visible = False
        '
        'pbxSuma2
        '
        Me.pbxSuma2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxSuma2.Image = CType(resources.GetObject("pbxSuma2.Image"), System.Drawing.Image)
        Me.pbxSuma2.Location = New System.Drawing.Point(608, 458)
        Me.pbxSuma2.Name = "pbxSuma2"
        Me.pbxSuma2.Size = New System.Drawing.Size(206, 58)
        Me.pbxSuma2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxSuma2.TabIndex = 288
        Me.pbxSuma2.TabStop = False
        Me.pbxSuma2.Visible = False
        '
        'btnAdelante
        '
        Me.btnAdelante.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAdelante.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdelante.ForeColor = System.Drawing.Color.White
        Me.btnAdelante.Location = New System.Drawing.Point(807, 531)
        Me.btnAdelante.Name = "btnAdelante"
        Me.btnAdelante.Size = New System.Drawing.Size(70, 45)
        Me.btnAdelante.TabIndex = 292
        Me.btnAdelante.Text = "Adelante"
        Me.btnAdelante.UseVisualStyleBackColor = False
        Me.btnAdelante.Visible = False
        '
        'lblRelacion
        '
        Me.lblRelacion.BackColor = System.Drawing.Color.DarkBlue
        Me.lblRelacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRelacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRelacion.ForeColor = System.Drawing.Color.White
        Me.lblRelacion.Location = New System.Drawing.Point(532, 295)
        Me.lblRelacion.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblRelacion.Name = "lblRelacion"
        Me.lblRelacion.Size = New System.Drawing.Size(176, 50)
        Me.lblRelacion.TabIndex = 296
        Me.lblRelacion.Text = "La relación de fuerzas axiales es menor que 0.2"
        Me.lblRelacion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRelacion.Visible = False
        '
        'pbxEjemploSegundo
        '
        Me.pbxEjemploSegundo.Image = CType(resources.GetObject("pbxEjemploSegundo.Image"), System.Drawing.Image)
        Me.pbxEjemploSegundo.Location = New System.Drawing.Point(275, 429)
        Me.pbxEjemploSegundo.Name = "pbxEjemploSegundo"
        Me.pbxEjemploSegundo.Size = New System.Drawing.Size(15, 15)
        Me.pbxEjemploSegundo.TabIndex = 336
        Me.pbxEjemploSegundo.TabStop = False
        Me.pbxEjemploSegundo.Visible = False
        '
        'pbxEjemploPrimero
        '
        Me.pbxEjemploPrimero.Image = CType(resources.GetObject("pbxEjemploPrimero.Image"), System.Drawing.Image)
        Me.pbxEjemploPrimero.Location = New System.Drawing.Point(298, 429)
        Me.pbxEjemploPrimero.Name = "pbxEjemploPrimero"
        Me.pbxEjemploPrimero.Size = New System.Drawing.Size(15, 15)
        Me.pbxEjemploPrimero.TabIndex = 337
        Me.pbxEjemploPrimero.TabStop = False
        Me.pbxEjemploPrimero.Visible = False
        '
        'pbxSuma2SinY
        '
        Me.pbxSuma2SinY.Image = CType(resources.GetObject("pbxSuma2SinY.Image"), System.Drawing.Image)
        Me.pbxSuma2SinY.Location = New System.Drawing.Point(364, 429)
        Me.pbxSuma2SinY.Name = "pbxSuma2SinY"
        Me.pbxSuma2SinY.Size = New System.Drawing.Size(15, 15)
        Me.pbxSuma2SinY.TabIndex = 339
        Me.pbxSuma2SinY.TabStop = False
        Me.pbxSuma2SinY.Visible = False
        '
        'pbxSuma1Siny
        '
        Me.pbxSuma1Siny.Image = CType(resources.GetObject("pbxSuma1Siny.Image"), System.Drawing.Image)
        Me.pbxSuma1Siny.Location = New System.Drawing.Point(341, 429)
        Me.pbxSuma1Siny.Name = "pbxSuma1Siny"
        Me.pbxSuma1Siny.Size = New System.Drawing.Size(15, 15)
        Me.pbxSuma1Siny.TabIndex = 338
        Me.pbxSuma1Siny.TabStop = False
        Me.pbxSuma1Siny.Visible = False
        '
        'btnTexto
        '
        Me.btnTexto.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTexto.ForeColor = System.Drawing.Color.White
        Me.btnTexto.Location = New System.Drawing.Point(364, 469)
        Me.btnTexto.Name = "btnTexto"
        Me.btnTexto.Size = New System.Drawing.Size(70, 45)
        Me.btnTexto.TabIndex = 340
        Me.btnTexto.Text = "Texto"
        Me.btnTexto.UseVisualStyleBackColor = False
        Me.btnTexto.Visible = False
        '
        'pbxEjemplo
        '
        Me.pbxEjemplo.Image = CType(resources.GetObject("pbxEjemplo.Image"), System.Drawing.Image)
        Me.pbxEjemplo.Location = New System.Drawing.Point(15, 74)
        Me.pbxEjemplo.Name = "pbxEjemplo"
        Me.pbxEjemplo.Size = New System.Drawing.Size(419, 338)
        Me.pbxEjemplo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxEjemplo.TabIndex = 342
        Me.pbxEjemplo.TabStop = False
        Me.pbxEjemplo.Visible = False
        '
        'txtMryInt
        '
        Me.txtMryInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMryInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMryInt.Location = New System.Drawing.Point(558, 196)
        Me.txtMryInt.Multiline = True
        Me.txtMryInt.Name = "txtMryInt"
        Me.txtMryInt.Size = New System.Drawing.Size(56, 21)
        Me.txtMryInt.TabIndex = 348
        Me.txtMryInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMryInt.Visible = False
        '
        'lblcmMrxInt
        '
        Me.lblcmMrxInt.BackColor = System.Drawing.Color.White
        Me.lblcmMrxInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMrxInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMrxInt.Location = New System.Drawing.Point(615, 145)
        Me.lblcmMrxInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMrxInt.Name = "lblcmMrxInt"
        Me.lblcmMrxInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMrxInt.TabIndex = 345
        Me.lblcmMrxInt.Text = "kN-m"
        Me.lblcmMrxInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMrxInt.Visible = False
        '
        'txtMrxInt
        '
        Me.txtMrxInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMrxInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMrxInt.Location = New System.Drawing.Point(558, 145)
        Me.txtMrxInt.Multiline = True
        Me.txtMrxInt.Name = "txtMrxInt"
        Me.txtMrxInt.Size = New System.Drawing.Size(56, 21)
        Me.txtMrxInt.TabIndex = 347
        Me.txtMrxInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMrxInt.Visible = False
        '
        'lblcmMryInt
        '
        Me.lblcmMryInt.BackColor = System.Drawing.Color.White
        Me.lblcmMryInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMryInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMryInt.Location = New System.Drawing.Point(615, 196)
        Me.lblcmMryInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMryInt.Name = "lblcmMryInt"
        Me.lblcmMryInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMryInt.TabIndex = 346
        Me.lblcmMryInt.Text = "kN-m"
        Me.lblcmMryInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMryInt.Visible = False
        '
        'txtPrInt
        '
        Me.txtPrInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrInt.Location = New System.Drawing.Point(558, 92)
        Me.txtPrInt.Multiline = True
        Me.txtPrInt.Name = "txtPrInt"
        Me.txtPrInt.Size = New System.Drawing.Size(56, 21)
        Me.txtPrInt.TabIndex = 344
        Me.txtPrInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPrInt.Visible = False
        '
        'lblcmPrInt
        '
        Me.lblcmPrInt.BackColor = System.Drawing.Color.White
        Me.lblcmPrInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPrInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmPrInt.Location = New System.Drawing.Point(615, 92)
        Me.lblcmPrInt.Name = "lblcmPrInt"
        Me.lblcmPrInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmPrInt.TabIndex = 343
        Me.lblcmPrInt.Text = "kN"
        Me.lblcmPrInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmPrInt.Visible = False
        '
        'txtPcInt
        '
        Me.txtPcInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPcInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPcInt.Location = New System.Drawing.Point(760, 92)
        Me.txtPcInt.Multiline = True
        Me.txtPcInt.Name = "txtPcInt"
        Me.txtPcInt.Size = New System.Drawing.Size(56, 21)
        Me.txtPcInt.TabIndex = 350
        Me.txtPcInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPcInt.Visible = False
        '
        'lblcmPcInt
        '
        Me.lblcmPcInt.BackColor = System.Drawing.Color.White
        Me.lblcmPcInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPcInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmPcInt.Location = New System.Drawing.Point(817, 92)
        Me.lblcmPcInt.Name = "lblcmPcInt"
        Me.lblcmPcInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmPcInt.TabIndex = 349
        Me.lblcmPcInt.Text = "kN"
        Me.lblcmPcInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmPcInt.Visible = False
        '
        'txtMcyInt
        '
        Me.txtMcyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMcyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMcyInt.Location = New System.Drawing.Point(760, 196)
        Me.txtMcyInt.Multiline = True
        Me.txtMcyInt.Name = "txtMcyInt"
        Me.txtMcyInt.Size = New System.Drawing.Size(56, 21)
        Me.txtMcyInt.TabIndex = 352
        Me.txtMcyInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMcyInt.Visible = False
        '
        'lblcmMcyInt
        '
        Me.lblcmMcyInt.BackColor = System.Drawing.Color.White
        Me.lblcmMcyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMcyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMcyInt.Location = New System.Drawing.Point(817, 196)
        Me.lblcmMcyInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMcyInt.Name = "lblcmMcyInt"
        Me.lblcmMcyInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMcyInt.TabIndex = 351
        Me.lblcmMcyInt.Text = "kN-m"
        Me.lblcmMcyInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMcyInt.Visible = False
        '
        'txtMcxInt
        '
        Me.txtMcxInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMcxInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMcxInt.Location = New System.Drawing.Point(760, 145)
        Me.txtMcxInt.Multiline = True
        Me.txtMcxInt.Name = "txtMcxInt"
        Me.txtMcxInt.Size = New System.Drawing.Size(56, 21)
        Me.txtMcxInt.TabIndex = 354
        Me.txtMcxInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMcxInt.Visible = False
        '
        'lblcmMcxInt
        '
        Me.lblcmMcxInt.BackColor = System.Drawing.Color.White
        Me.lblcmMcxInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMcxInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMcxInt.Location = New System.Drawing.Point(817, 145)
        Me.lblcmMcxInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMcxInt.Name = "lblcmMcxInt"
        Me.lblcmMcxInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMcxInt.TabIndex = 353
        Me.lblcmMcxInt.Text = "kN-m"
        Me.lblcmMcxInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMcxInt.Visible = False
        '
        'txtSuma3
        '
        Me.txtSuma3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuma3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSuma3.Location = New System.Drawing.Point(684, 547)
        Me.txtSuma3.Multiline = True
        Me.txtSuma3.Name = "txtSuma3"
        Me.txtSuma3.Size = New System.Drawing.Size(50, 21)
        Me.txtSuma3.TabIndex = 366
        Me.txtSuma3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSuma3.Visible = False
        '
        'lblLetreroSuma3
        '
        Me.lblLetreroSuma3.BackColor = System.Drawing.Color.Red
        Me.lblLetreroSuma3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroSuma3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroSuma3.ForeColor = System.Drawing.Color.White
        Me.lblLetreroSuma3.Location = New System.Drawing.Point(517, 541)
        Me.lblLetreroSuma3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblLetreroSuma3.Name = "lblLetreroSuma3"
        Me.lblLetreroSuma3.Size = New System.Drawing.Size(162, 35)
        Me.lblLetreroSuma3.TabIndex = 367
        Me.lblLetreroSuma3.Text = "Suma de Interacción a Flexocompresión"
        Me.lblLetreroSuma3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroSuma3.Visible = False
        '
        'pbxTextoFueraPlano
        '
        Me.pbxTextoFueraPlano.Image = CType(resources.GetObject("pbxTextoFueraPlano.Image"), System.Drawing.Image)
        Me.pbxTextoFueraPlano.Location = New System.Drawing.Point(395, 428)
        Me.pbxTextoFueraPlano.Name = "pbxTextoFueraPlano"
        Me.pbxTextoFueraPlano.Size = New System.Drawing.Size(15, 15)
        Me.pbxTextoFueraPlano.TabIndex = 368
        Me.pbxTextoFueraPlano.TabStop = False
        Me.pbxTextoFueraPlano.Visible = False
        '
        'pbxEjem1SinY
        '
        Me.pbxEjem1SinY.Image = CType(resources.GetObject("pbxEjem1SinY.Image"), System.Drawing.Image)
        Me.pbxEjem1SinY.Location = New System.Drawing.Point(424, 428)
        Me.pbxEjem1SinY.Name = "pbxEjem1SinY"
        Me.pbxEjem1SinY.Size = New System.Drawing.Size(15, 15)
        Me.pbxEjem1SinY.TabIndex = 370
        Me.pbxEjem1SinY.TabStop = False
        Me.pbxEjem1SinY.Visible = False
        '
        'pbxEjem2SinY
        '
        Me.pbxEjem2SinY.Image = CType(resources.GetObject("pbxEjem2SinY.Image"), System.Drawing.Image)
        Me.pbxEjem2SinY.Location = New System.Drawing.Point(238, 429)
        Me.pbxEjem2SinY.Name = "pbxEjem2SinY"
        Me.pbxEjem2SinY.Size = New System.Drawing.Size(15, 15)
        Me.pbxEjem2SinY.TabIndex = 371
        Me.pbxEjem2SinY.TabStop = False
        Me.pbxEjem2SinY.Visible = False
        '
        'btnEjemplo
        '
        Me.btnEjemplo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnEjemplo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEjemplo.ForeColor = System.Drawing.Color.White
        Me.btnEjemplo.Location = New System.Drawing.Point(263, 469)
        Me.btnEjemplo.Name = "btnEjemplo"
        Me.btnEjemplo.Size = New System.Drawing.Size(70, 45)
        Me.btnEjemplo.TabIndex = 341
        Me.btnEjemplo.Text = "Ejemplo"
        Me.btnEjemplo.UseVisualStyleBackColor = False
        Me.btnEjemplo.Visible = False
        '
        'pbxPrPcMenor
        '
        Me.pbxPrPcMenor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxPrPcMenor.Image = CType(resources.GetObject("pbxPrPcMenor.Image"), System.Drawing.Image)
        Me.pbxPrPcMenor.Location = New System.Drawing.Point(509, 460)
        Me.pbxPrPcMenor.Name = "pbxPrPcMenor"
        Me.pbxPrPcMenor.Size = New System.Drawing.Size(62, 50)
        Me.pbxPrPcMenor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxPrPcMenor.TabIndex = 372
        Me.pbxPrPcMenor.TabStop = False
        Me.pbxPrPcMenor.Visible = False
        '
        'pbxPrPCMayor
        '
        Me.pbxPrPCMayor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxPrPCMayor.Image = CType(resources.GetObject("pbxPrPCMayor.Image"), System.Drawing.Image)
        Me.pbxPrPCMayor.Location = New System.Drawing.Point(509, 378)
        Me.pbxPrPCMayor.Name = "pbxPrPCMayor"
        Me.pbxPrPCMayor.Size = New System.Drawing.Size(62, 50)
        Me.pbxPrPCMayor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxPrPCMayor.TabIndex = 373
        Me.pbxPrPCMayor.TabStop = False
        Me.pbxPrPCMayor.Visible = False
        '
        'lblLetreroInicial
        '
        Me.lblLetreroInicial.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLetreroInicial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroInicial.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroInicial.ForeColor = System.Drawing.Color.White
        Me.lblLetreroInicial.Location = New System.Drawing.Point(15, 17)
        Me.lblLetreroInicial.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLetreroInicial.Name = "lblLetreroInicial"
        Me.lblLetreroInicial.Size = New System.Drawing.Size(424, 35)
        Me.lblLetreroInicial.TabIndex = 430
        Me.lblLetreroInicial.Text = "Cálculo de la Suma de Interacción a Flexocompresión de la columna"
        Me.lblLetreroInicial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLetreroSumas
        '
        Me.lblLetreroSumas.BackColor = System.Drawing.Color.DarkBlue
        Me.lblLetreroSumas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroSumas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroSumas.ForeColor = System.Drawing.Color.White
        Me.lblLetreroSumas.Location = New System.Drawing.Point(498, 244)
        Me.lblLetreroSumas.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLetreroSumas.Name = "lblLetreroSumas"
        Me.lblLetreroSumas.Size = New System.Drawing.Size(364, 35)
        Me.lblLetreroSumas.TabIndex = 431
        Me.lblLetreroSumas.Text = "Se calcula la Suma de Interacción de la columna en función de la relación de carga" & _
    " axial requerida a disponible"
        Me.lblLetreroSumas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmFlexoCompresion
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(903, 585)
        Me.Controls.Add(Me.lblLetreroSumas)
        Me.Controls.Add(Me.lblLetreroInicial)
        Me.Controls.Add(Me.pbxPrPCMayor)
        Me.Controls.Add(Me.pbxPrPcMenor)
        Me.Controls.Add(Me.pbxEjem2SinY)
        Me.Controls.Add(Me.pbxEjem1SinY)
        Me.Controls.Add(Me.pbxTextoFueraPlano)
        Me.Controls.Add(Me.lblLetreroSuma3)
        Me.Controls.Add(Me.txtSuma3)
        Me.Controls.Add(Me.txtMcxInt)
        Me.Controls.Add(Me.lblcmMcxInt)
        Me.Controls.Add(Me.txtMcyInt)
        Me.Controls.Add(Me.lblcmMcyInt)
        Me.Controls.Add(Me.txtPcInt)
        Me.Controls.Add(Me.lblcmPcInt)
        Me.Controls.Add(Me.txtMryInt)
        Me.Controls.Add(Me.lblcmMrxInt)
        Me.Controls.Add(Me.txtMrxInt)
        Me.Controls.Add(Me.lblcmMryInt)
        Me.Controls.Add(Me.txtPrInt)
        Me.Controls.Add(Me.lblcmPrInt)
        Me.Controls.Add(Me.pbxEjemplo)
        Me.Controls.Add(Me.btnEjemplo)
        Me.Controls.Add(Me.btnTexto)
        Me.Controls.Add(Me.pbxSuma2SinY)
        Me.Controls.Add(Me.pbxSuma1Siny)
        Me.Controls.Add(Me.pbxEjemploPrimero)
        Me.Controls.Add(Me.pbxEjemploSegundo)
        Me.Controls.Add(Me.lblRelacion)
        Me.Controls.Add(Me.btnAdelante)
        Me.Controls.Add(Me.txtSuma2)
        Me.Controls.Add(Me.pbxSuma2)
        Me.Controls.Add(Me.txtSuma1)
        Me.Controls.Add(Me.pbxSuma1)
        Me.Controls.Add(Me.txtPrPc)
        Me.Controls.Add(Me.pbxPrPc)
        Me.Controls.Add(Me.lblDisponibles)
        Me.Controls.Add(Me.lblResistencias)
        Me.Controls.Add(Me.lblPc)
        Me.Controls.Add(Me.lblMcy)
        Me.Controls.Add(Me.txtPc)
        Me.Controls.Add(Me.lblMcx)
        Me.Controls.Add(Me.lblcmPc)
        Me.Controls.Add(Me.lblcmMcy)
        Me.Controls.Add(Me.txtMcy)
        Me.Controls.Add(Me.txtMcx)
        Me.Controls.Add(Me.lblcmMcx)
        Me.Controls.Add(Me.txtMry)
        Me.Controls.Add(Me.lblcmMrx)
        Me.Controls.Add(Me.txtMrx)
        Me.Controls.Add(Me.lblcmMry)
        Me.Controls.Add(Me.lblMrx)
        Me.Controls.Add(Me.lblMry)
        Me.Controls.Add(Me.lblPr)
        Me.Controls.Add(Me.txtPr)
        Me.Controls.Add(Me.lblcmPr)
        Me.Controls.Add(Me.pbxTabla)
        Me.Controls.Add(Me.pbxTexto4PDeltaGrande)
        Me.Controls.Add(Me.pbxTexto3PDelta)
        Me.Controls.Add(Me.pbxTexto2PDeltaChica)
        Me.Controls.Add(Me.pbxTexto1PDelta)
        Me.Controls.Add(Me.pbxTexto4)
        Me.Controls.Add(Me.pbxTexto3)
        Me.Controls.Add(Me.pbxTexto2)
        Me.Controls.Add(Me.pbxTexto)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmFlexoCompresion"
        Me.Text = "Flexocompresión AISC"
        CType(Me.pbxTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto1PDelta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto4PDeltaGrande, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto3PDelta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto2PDeltaChica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTabla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPrPc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSuma1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSuma2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEjemploSegundo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEjemploPrimero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSuma2SinY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSuma1Siny, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEjemplo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoFueraPlano, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEjem1SinY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEjem2SinY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPrPcMenor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPrPCMayor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbxTexto As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto1PDelta As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto4PDeltaGrande As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto3PDelta As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTexto2PDeltaChica As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTabla As System.Windows.Forms.PictureBox
    Friend WithEvents lblPr As System.Windows.Forms.Label
    Friend WithEvents txtPr As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPr As System.Windows.Forms.Label
    Friend WithEvents txtMry As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMrx As System.Windows.Forms.Label
    Friend WithEvents txtMrx As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMry As System.Windows.Forms.Label
    Friend WithEvents lblMrx As System.Windows.Forms.Label
    Friend WithEvents lblMry As System.Windows.Forms.Label
    Friend WithEvents lblPc As System.Windows.Forms.Label
    Friend WithEvents lblMcy As System.Windows.Forms.Label
    Friend WithEvents txtPc As System.Windows.Forms.TextBox
    Friend WithEvents lblMcx As System.Windows.Forms.Label
    Friend WithEvents lblcmPc As System.Windows.Forms.Label
    Friend WithEvents lblcmMcy As System.Windows.Forms.Label
    Friend WithEvents txtMcy As System.Windows.Forms.TextBox
    Friend WithEvents txtMcx As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMcx As System.Windows.Forms.Label
    Friend WithEvents lblResistencias As System.Windows.Forms.Label
    Friend WithEvents lblDisponibles As System.Windows.Forms.Label
    Friend WithEvents txtPrPc As System.Windows.Forms.TextBox
    Friend WithEvents pbxPrPc As System.Windows.Forms.PictureBox
    Friend WithEvents txtSuma1 As System.Windows.Forms.TextBox
    Friend WithEvents pbxSuma1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtSuma2 As System.Windows.Forms.TextBox
    Friend WithEvents pbxSuma2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnAdelante As System.Windows.Forms.Button
    Friend WithEvents lblRelacion As System.Windows.Forms.Label
    Friend WithEvents pbxEjemploSegundo As System.Windows.Forms.PictureBox
    Friend WithEvents pbxEjemploPrimero As System.Windows.Forms.PictureBox
    Friend WithEvents pbxSuma2SinY As System.Windows.Forms.PictureBox
    Friend WithEvents pbxSuma1Siny As System.Windows.Forms.PictureBox
    Friend WithEvents btnTexto As System.Windows.Forms.Button
    Friend WithEvents pbxEjemplo As System.Windows.Forms.PictureBox
    Friend WithEvents txtMryInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMrxInt As System.Windows.Forms.Label
    Friend WithEvents txtMrxInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMryInt As System.Windows.Forms.Label
    Friend WithEvents txtPrInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPrInt As System.Windows.Forms.Label
    Friend WithEvents txtPcInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPcInt As System.Windows.Forms.Label
    Friend WithEvents txtMcyInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMcyInt As System.Windows.Forms.Label
    Friend WithEvents txtMcxInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMcxInt As System.Windows.Forms.Label
    Friend WithEvents txtSuma3 As System.Windows.Forms.TextBox
    Friend WithEvents lblLetreroSuma3 As System.Windows.Forms.Label
    Friend WithEvents pbxTextoFueraPlano As System.Windows.Forms.PictureBox
    Friend WithEvents pbxEjem1SinY As System.Windows.Forms.PictureBox
    Friend WithEvents pbxEjem2SinY As System.Windows.Forms.PictureBox
    Friend WithEvents btnEjemplo As System.Windows.Forms.Button
    Friend WithEvents pbxPrPcMenor As System.Windows.Forms.PictureBox
    Friend WithEvents pbxPrPCMayor As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetreroInicial As System.Windows.Forms.Label
    Friend WithEvents lblLetreroSumas As System.Windows.Forms.Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnTodoAtornillado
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAnTodoAtornillado))
        Me.lblcmFuInt = New System.Windows.Forms.Label()
        Me.txtFuInt = New System.Windows.Forms.TextBox()
        Me.lblcmFyInt = New System.Windows.Forms.Label()
        Me.txtFyInt = New System.Windows.Forms.TextBox()
        Me.txtNombre = New System.Windows.Forms.TextBox()
        Me.txth = New System.Windows.Forms.TextBox()
        Me.lblcmh = New System.Windows.Forms.Label()
        Me.lblh = New System.Windows.Forms.Label()
        Me.txttp = New System.Windows.Forms.TextBox()
        Me.lblcmtp = New System.Windows.Forms.Label()
        Me.lbltp = New System.Windows.Forms.Label()
        Me.txtbp = New System.Windows.Forms.TextBox()
        Me.lblcmbp = New System.Windows.Forms.Label()
        Me.lblbp = New System.Windows.Forms.Label()
        Me.lblAg = New System.Windows.Forms.Label()
        Me.lblcmDt = New System.Windows.Forms.Label()
        Me.txtDt = New System.Windows.Forms.TextBox()
        Me.lblcmFu = New System.Windows.Forms.Label()
        Me.txtFu = New System.Windows.Forms.TextBox()
        Me.lblFu = New System.Windows.Forms.Label()
        Me.lblcmFy = New System.Windows.Forms.Label()
        Me.txtFy = New System.Windows.Forms.TextBox()
        Me.lblFy = New System.Windows.Forms.Label()
        Me.lblcmAg = New System.Windows.Forms.Label()
        Me.txtAg = New System.Windows.Forms.TextBox()
        Me.txtDh = New System.Windows.Forms.TextBox()
        Me.lblcmDh = New System.Windows.Forms.Label()
        Me.pbxDh = New System.Windows.Forms.PictureBox()
        Me.lblLetreroDiametro = New System.Windows.Forms.Label()
        Me.txtta = New System.Windows.Forms.TextBox()
        Me.lblta = New System.Windows.Forms.Label()
        Me.lblLetreroDatos = New System.Windows.Forms.Label()
        Me.pbxImagen = New System.Windows.Forms.PictureBox()
        Me.lblAneta = New System.Windows.Forms.Label()
        Me.txtna = New System.Windows.Forms.TextBox()
        Me.lblna = New System.Windows.Forms.Label()
        Me.lblLetrerona = New System.Windows.Forms.Label()
        Me.lblcmAn = New System.Windows.Forms.Label()
        Me.txtAn = New System.Windows.Forms.TextBox()
        Me.pbxAn = New System.Windows.Forms.PictureBox()
        Me.txtn = New System.Windows.Forms.TextBox()
        Me.lbln = New System.Windows.Forms.Label()
        Me.lblLetreroNumeroTornillos = New System.Windows.Forms.Label()
        Me.lblDt = New System.Windows.Forms.Label()
        Me.lblLetreroFalla = New System.Windows.Forms.Label()
        Me.lblPrMaxima = New System.Windows.Forms.Label()
        Me.lblResitenciaFluencia = New System.Windows.Forms.Label()
        Me.lblcmRtInt = New System.Windows.Forms.Label()
        Me.txtRtInt = New System.Windows.Forms.TextBox()
        Me.lblcmRuInt = New System.Windows.Forms.Label()
        Me.txtRuInt = New System.Windows.Forms.TextBox()
        Me.lblcmRyInt = New System.Windows.Forms.Label()
        Me.txtRyInt = New System.Windows.Forms.TextBox()
        Me.lblcmRu = New System.Windows.Forms.Label()
        Me.btnAdelante = New System.Windows.Forms.Button()
        Me.lblcmRt = New System.Windows.Forms.Label()
        Me.txtRt = New System.Windows.Forms.TextBox()
        Me.lblRt = New System.Windows.Forms.Label()
        Me.txtRu = New System.Windows.Forms.TextBox()
        Me.pbxRu = New System.Windows.Forms.PictureBox()
        Me.lblResisFu = New System.Windows.Forms.Label()
        Me.lblcmRy = New System.Windows.Forms.Label()
        Me.txtRy = New System.Windows.Forms.TextBox()
        Me.pbxRy = New System.Windows.Forms.PictureBox()
        Me.lblcmta = New System.Windows.Forms.Label()
        CType(Me.pbxDh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxRu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxRy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblcmFuInt
        '
        Me.lblcmFuInt.BackColor = System.Drawing.Color.White
        Me.lblcmFuInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFuInt.Location = New System.Drawing.Point(923, 125)
        Me.lblcmFuInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFuInt.Name = "lblcmFuInt"
        Me.lblcmFuInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFuInt.TabIndex = 468
        Me.lblcmFuInt.Text = "MPa"
        Me.lblcmFuInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFuInt
        '
        Me.txtFuInt.BackColor = System.Drawing.Color.White
        Me.txtFuInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFuInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFuInt.Location = New System.Drawing.Point(876, 125)
        Me.txtFuInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFuInt.Name = "txtFuInt"
        Me.txtFuInt.ReadOnly = True
        Me.txtFuInt.Size = New System.Drawing.Size(46, 21)
        Me.txtFuInt.TabIndex = 467
        Me.txtFuInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmFyInt
        '
        Me.lblcmFyInt.BackColor = System.Drawing.Color.White
        Me.lblcmFyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFyInt.Location = New System.Drawing.Point(759, 125)
        Me.lblcmFyInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFyInt.Name = "lblcmFyInt"
        Me.lblcmFyInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFyInt.TabIndex = 466
        Me.lblcmFyInt.Text = "MPa"
        Me.lblcmFyInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFyInt
        '
        Me.txtFyInt.BackColor = System.Drawing.Color.White
        Me.txtFyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFyInt.Location = New System.Drawing.Point(712, 125)
        Me.txtFyInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFyInt.Name = "txtFyInt"
        Me.txtFyInt.ReadOnly = True
        Me.txtFyInt.Size = New System.Drawing.Size(46, 21)
        Me.txtFyInt.TabIndex = 465
        Me.txtFyInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtNombre
        '
        Me.txtNombre.BackColor = System.Drawing.Color.Yellow
        Me.txtNombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombre.Location = New System.Drawing.Point(479, 71)
        Me.txtNombre.Margin = New System.Windows.Forms.Padding(2)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.ReadOnly = True
        Me.txtNombre.Size = New System.Drawing.Size(101, 21)
        Me.txtNombre.TabIndex = 464
        Me.txtNombre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txth
        '
        Me.txth.BackColor = System.Drawing.Color.White
        Me.txth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txth.Location = New System.Drawing.Point(850, 71)
        Me.txth.Margin = New System.Windows.Forms.Padding(2)
        Me.txth.Name = "txth"
        Me.txth.ReadOnly = True
        Me.txth.Size = New System.Drawing.Size(48, 21)
        Me.txth.TabIndex = 461
        Me.txth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmh
        '
        Me.lblcmh.BackColor = System.Drawing.Color.White
        Me.lblcmh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmh.Location = New System.Drawing.Point(900, 71)
        Me.lblcmh.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmh.Name = "lblcmh"
        Me.lblcmh.Size = New System.Drawing.Size(29, 21)
        Me.lblcmh.TabIndex = 463
        Me.lblcmh.Text = "cm"
        Me.lblcmh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblh
        '
        Me.lblh.BackColor = System.Drawing.Color.White
        Me.lblh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblh.Location = New System.Drawing.Point(813, 71)
        Me.lblh.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblh.Name = "lblh"
        Me.lblh.Size = New System.Drawing.Size(35, 21)
        Me.lblh.TabIndex = 462
        Me.lblh.Text = "h ="
        Me.lblh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txttp
        '
        Me.txttp.BackColor = System.Drawing.Color.White
        Me.txttp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttp.Location = New System.Drawing.Point(742, 71)
        Me.txttp.Margin = New System.Windows.Forms.Padding(2)
        Me.txttp.Name = "txttp"
        Me.txttp.ReadOnly = True
        Me.txttp.Size = New System.Drawing.Size(32, 21)
        Me.txttp.TabIndex = 438
        Me.txttp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmtp
        '
        Me.lblcmtp.BackColor = System.Drawing.Color.White
        Me.lblcmtp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmtp.Location = New System.Drawing.Point(776, 71)
        Me.lblcmtp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmtp.Name = "lblcmtp"
        Me.lblcmtp.Size = New System.Drawing.Size(29, 21)
        Me.lblcmtp.TabIndex = 460
        Me.lblcmtp.Text = "cm"
        Me.lblcmtp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltp
        '
        Me.lbltp.BackColor = System.Drawing.Color.White
        Me.lbltp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp.Location = New System.Drawing.Point(705, 71)
        Me.lbltp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbltp.Name = "lbltp"
        Me.lbltp.Size = New System.Drawing.Size(35, 21)
        Me.lbltp.TabIndex = 459
        Me.lbltp.Text = "tp ="
        Me.lbltp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtbp
        '
        Me.txtbp.BackColor = System.Drawing.Color.White
        Me.txtbp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbp.Location = New System.Drawing.Point(625, 71)
        Me.txtbp.Margin = New System.Windows.Forms.Padding(2)
        Me.txtbp.Name = "txtbp"
        Me.txtbp.ReadOnly = True
        Me.txtbp.Size = New System.Drawing.Size(38, 21)
        Me.txtbp.TabIndex = 437
        Me.txtbp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmbp
        '
        Me.lblcmbp.BackColor = System.Drawing.Color.White
        Me.lblcmbp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmbp.Location = New System.Drawing.Point(665, 71)
        Me.lblcmbp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmbp.Name = "lblcmbp"
        Me.lblcmbp.Size = New System.Drawing.Size(30, 21)
        Me.lblcmbp.TabIndex = 458
        Me.lblcmbp.Text = "cm"
        Me.lblcmbp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblbp
        '
        Me.lblbp.BackColor = System.Drawing.Color.White
        Me.lblbp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblbp.Location = New System.Drawing.Point(590, 71)
        Me.lblbp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblbp.Name = "lblbp"
        Me.lblbp.Size = New System.Drawing.Size(35, 21)
        Me.lblbp.TabIndex = 457
        Me.lblbp.Text = "bp ="
        Me.lblbp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAg
        '
        Me.lblAg.BackColor = System.Drawing.Color.White
        Me.lblAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAg.Location = New System.Drawing.Point(536, 113)
        Me.lblAg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblAg.Name = "lblAg"
        Me.lblAg.Size = New System.Drawing.Size(35, 21)
        Me.lblAg.TabIndex = 456
        Me.lblAg.Text = "Ag ="
        Me.lblAg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmDt
        '
        Me.lblcmDt.BackColor = System.Drawing.Color.White
        Me.lblcmDt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmDt.Location = New System.Drawing.Point(648, 198)
        Me.lblcmDt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmDt.Name = "lblcmDt"
        Me.lblcmDt.Size = New System.Drawing.Size(29, 21)
        Me.lblcmDt.TabIndex = 455
        Me.lblcmDt.Text = "cm"
        Me.lblcmDt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmDt.Visible = False
        '
        'txtDt
        '
        Me.txtDt.BackColor = System.Drawing.Color.White
        Me.txtDt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDt.Location = New System.Drawing.Point(612, 198)
        Me.txtDt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDt.Name = "txtDt"
        Me.txtDt.Size = New System.Drawing.Size(35, 21)
        Me.txtDt.TabIndex = 443
        Me.txtDt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDt.Visible = False
        '
        'lblcmFu
        '
        Me.lblcmFu.BackColor = System.Drawing.Color.White
        Me.lblcmFu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFu.Location = New System.Drawing.Point(923, 103)
        Me.lblcmFu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFu.Name = "lblcmFu"
        Me.lblcmFu.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFu.TabIndex = 454
        Me.lblcmFu.Text = "kg/cm2"
        Me.lblcmFu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFu
        '
        Me.txtFu.BackColor = System.Drawing.Color.White
        Me.txtFu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFu.Location = New System.Drawing.Point(876, 103)
        Me.txtFu.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFu.Name = "txtFu"
        Me.txtFu.ReadOnly = True
        Me.txtFu.Size = New System.Drawing.Size(46, 21)
        Me.txtFu.TabIndex = 442
        Me.txtFu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFu
        '
        Me.lblFu.BackColor = System.Drawing.Color.White
        Me.lblFu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFu.Location = New System.Drawing.Point(839, 113)
        Me.lblFu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFu.Name = "lblFu"
        Me.lblFu.Size = New System.Drawing.Size(35, 21)
        Me.lblFu.TabIndex = 453
        Me.lblFu.Text = "Fu ="
        Me.lblFu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmFy
        '
        Me.lblcmFy.BackColor = System.Drawing.Color.White
        Me.lblcmFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFy.Location = New System.Drawing.Point(759, 103)
        Me.lblcmFy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFy.Name = "lblcmFy"
        Me.lblcmFy.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFy.TabIndex = 452
        Me.lblcmFy.Text = "kg/cm2"
        Me.lblcmFy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFy
        '
        Me.txtFy.BackColor = System.Drawing.Color.White
        Me.txtFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFy.Location = New System.Drawing.Point(712, 103)
        Me.txtFy.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFy.Name = "txtFy"
        Me.txtFy.ReadOnly = True
        Me.txtFy.Size = New System.Drawing.Size(46, 21)
        Me.txtFy.TabIndex = 441
        Me.txtFy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFy
        '
        Me.lblFy.BackColor = System.Drawing.Color.White
        Me.lblFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFy.Location = New System.Drawing.Point(675, 113)
        Me.lblFy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFy.Name = "lblFy"
        Me.lblFy.Size = New System.Drawing.Size(35, 21)
        Me.lblFy.TabIndex = 451
        Me.lblFy.Text = "Fy ="
        Me.lblFy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmAg
        '
        Me.lblcmAg.BackColor = System.Drawing.Color.White
        Me.lblcmAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAg.Location = New System.Drawing.Point(623, 113)
        Me.lblcmAg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmAg.Name = "lblcmAg"
        Me.lblcmAg.Size = New System.Drawing.Size(35, 21)
        Me.lblcmAg.TabIndex = 450
        Me.lblcmAg.Text = "cm2"
        Me.lblcmAg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtAg
        '
        Me.txtAg.BackColor = System.Drawing.Color.White
        Me.txtAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAg.Location = New System.Drawing.Point(573, 113)
        Me.txtAg.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAg.Name = "txtAg"
        Me.txtAg.ReadOnly = True
        Me.txtAg.Size = New System.Drawing.Size(48, 21)
        Me.txtAg.TabIndex = 440
        Me.txtAg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDh
        '
        Me.txtDh.BackColor = System.Drawing.Color.White
        Me.txtDh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDh.Location = New System.Drawing.Point(789, 197)
        Me.txtDh.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDh.Name = "txtDh"
        Me.txtDh.ReadOnly = True
        Me.txtDh.Size = New System.Drawing.Size(35, 21)
        Me.txtDh.TabIndex = 449
        Me.txtDh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDh.Visible = False
        '
        'lblcmDh
        '
        Me.lblcmDh.BackColor = System.Drawing.Color.White
        Me.lblcmDh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmDh.Location = New System.Drawing.Point(825, 197)
        Me.lblcmDh.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmDh.Name = "lblcmDh"
        Me.lblcmDh.Size = New System.Drawing.Size(29, 21)
        Me.lblcmDh.TabIndex = 448
        Me.lblcmDh.Text = "cm"
        Me.lblcmDh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmDh.Visible = False
        '
        'pbxDh
        '
        Me.pbxDh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxDh.Image = CType(resources.GetObject("pbxDh.Image"), System.Drawing.Image)
        Me.pbxDh.Location = New System.Drawing.Point(695, 193)
        Me.pbxDh.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxDh.Name = "pbxDh"
        Me.pbxDh.Size = New System.Drawing.Size(93, 30)
        Me.pbxDh.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxDh.TabIndex = 447
        Me.pbxDh.TabStop = False
        Me.pbxDh.Visible = False
        '
        'lblLetreroDiametro
        '
        Me.lblLetreroDiametro.BackColor = System.Drawing.Color.Green
        Me.lblLetreroDiametro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroDiametro.ForeColor = System.Drawing.Color.White
        Me.lblLetreroDiametro.Location = New System.Drawing.Point(482, 156)
        Me.lblLetreroDiametro.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroDiametro.Name = "lblLetreroDiametro"
        Me.lblLetreroDiametro.Size = New System.Drawing.Size(429, 25)
        Me.lblLetreroDiametro.TabIndex = 446
        Me.lblLetreroDiametro.Text = "Con el diámetro de los tornillos se calcula el diámetro de los agujeros "
        Me.lblLetreroDiametro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroDiametro.Visible = False
        '
        'txtta
        '
        Me.txtta.BackColor = System.Drawing.Color.White
        Me.txtta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtta.Location = New System.Drawing.Point(972, 71)
        Me.txtta.Margin = New System.Windows.Forms.Padding(2)
        Me.txtta.Name = "txtta"
        Me.txtta.ReadOnly = True
        Me.txtta.Size = New System.Drawing.Size(32, 21)
        Me.txtta.TabIndex = 439
        Me.txtta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblta
        '
        Me.lblta.BackColor = System.Drawing.Color.White
        Me.lblta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblta.Location = New System.Drawing.Point(936, 71)
        Me.lblta.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblta.Name = "lblta"
        Me.lblta.Size = New System.Drawing.Size(35, 21)
        Me.lblta.TabIndex = 445
        Me.lblta.Text = "ta ="
        Me.lblta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLetreroDatos
        '
        Me.lblLetreroDatos.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.lblLetreroDatos.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroDatos.ForeColor = System.Drawing.Color.White
        Me.lblLetreroDatos.Location = New System.Drawing.Point(479, 17)
        Me.lblLetreroDatos.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroDatos.Name = "lblLetreroDatos"
        Me.lblLetreroDatos.Size = New System.Drawing.Size(556, 40)
        Me.lblLetreroDatos.TabIndex = 444
        Me.lblLetreroDatos.Text = "Procedimiento para calcular la Resistencia a Tensión de una sección IR, conectada" & _
    " por tornillos  en el alma y en los patines"
        Me.lblLetreroDatos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbxImagen
        '
        Me.pbxImagen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxImagen.Image = CType(resources.GetObject("pbxImagen.Image"), System.Drawing.Image)
        Me.pbxImagen.Location = New System.Drawing.Point(25, 36)
        Me.pbxImagen.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxImagen.Name = "pbxImagen"
        Me.pbxImagen.Size = New System.Drawing.Size(426, 316)
        Me.pbxImagen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxImagen.TabIndex = 436
        Me.pbxImagen.TabStop = False
        '
        'lblAneta
        '
        Me.lblAneta.BackColor = System.Drawing.Color.Green
        Me.lblAneta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAneta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAneta.ForeColor = System.Drawing.Color.White
        Me.lblAneta.Location = New System.Drawing.Point(599, 348)
        Me.lblAneta.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblAneta.Name = "lblAneta"
        Me.lblAneta.Size = New System.Drawing.Size(278, 37)
        Me.lblAneta.TabIndex = 478
        Me.lblAneta.Text = "Con los datos de la sección y el número de tornillos calculamos el área neta"
        Me.lblAneta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAneta.Visible = False
        '
        'txtna
        '
        Me.txtna.BackColor = System.Drawing.Color.White
        Me.txtna.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtna.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtna.Location = New System.Drawing.Point(842, 303)
        Me.txtna.Margin = New System.Windows.Forms.Padding(2)
        Me.txtna.Name = "txtna"
        Me.txtna.Size = New System.Drawing.Size(35, 21)
        Me.txtna.TabIndex = 469
        Me.txtna.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtna.Visible = False
        '
        'lblna
        '
        Me.lblna.BackColor = System.Drawing.Color.White
        Me.lblna.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblna.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblna.Location = New System.Drawing.Point(811, 303)
        Me.lblna.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblna.Name = "lblna"
        Me.lblna.Size = New System.Drawing.Size(30, 21)
        Me.lblna.TabIndex = 477
        Me.lblna.Text = "na ="
        Me.lblna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblna.Visible = False
        '
        'lblLetrerona
        '
        Me.lblLetrerona.BackColor = System.Drawing.Color.Green
        Me.lblLetrerona.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetrerona.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetrerona.ForeColor = System.Drawing.Color.White
        Me.lblLetrerona.Location = New System.Drawing.Point(553, 302)
        Me.lblLetrerona.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetrerona.Name = "lblLetrerona"
        Me.lblLetrerona.Size = New System.Drawing.Size(252, 25)
        Me.lblLetrerona.TabIndex = 476
        Me.lblLetrerona.Text = "Número de tornillos en el alma"
        Me.lblLetrerona.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetrerona.Visible = False
        '
        'lblcmAn
        '
        Me.lblcmAn.BackColor = System.Drawing.Color.White
        Me.lblcmAn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmAn.Location = New System.Drawing.Point(855, 408)
        Me.lblcmAn.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmAn.Name = "lblcmAn"
        Me.lblcmAn.Size = New System.Drawing.Size(35, 21)
        Me.lblcmAn.TabIndex = 475
        Me.lblcmAn.Text = "cm2"
        Me.lblcmAn.Visible = False
        '
        'txtAn
        '
        Me.txtAn.BackColor = System.Drawing.Color.White
        Me.txtAn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAn.Location = New System.Drawing.Point(801, 408)
        Me.txtAn.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAn.Name = "txtAn"
        Me.txtAn.ReadOnly = True
        Me.txtAn.Size = New System.Drawing.Size(53, 21)
        Me.txtAn.TabIndex = 474
        Me.txtAn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAn.Visible = False
        '
        'pbxAn
        '
        Me.pbxAn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAn.Image = CType(resources.GetObject("pbxAn.Image"), System.Drawing.Image)
        Me.pbxAn.Location = New System.Drawing.Point(599, 404)
        Me.pbxAn.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxAn.Name = "pbxAn"
        Me.pbxAn.Size = New System.Drawing.Size(201, 29)
        Me.pbxAn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxAn.TabIndex = 473
        Me.pbxAn.TabStop = False
        Me.pbxAn.Visible = False
        '
        'txtn
        '
        Me.txtn.BackColor = System.Drawing.Color.White
        Me.txtn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtn.Location = New System.Drawing.Point(842, 251)
        Me.txtn.Margin = New System.Windows.Forms.Padding(2)
        Me.txtn.Name = "txtn"
        Me.txtn.ReadOnly = True
        Me.txtn.Size = New System.Drawing.Size(35, 21)
        Me.txtn.TabIndex = 470
        Me.txtn.Text = "4"
        Me.txtn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtn.Visible = False
        '
        'lbln
        '
        Me.lbln.BackColor = System.Drawing.Color.White
        Me.lbln.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbln.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbln.Location = New System.Drawing.Point(811, 251)
        Me.lbln.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbln.Name = "lbln"
        Me.lbln.Size = New System.Drawing.Size(30, 21)
        Me.lbln.TabIndex = 472
        Me.lbln.Text = "np ="
        Me.lbln.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbln.Visible = False
        '
        'lblLetreroNumeroTornillos
        '
        Me.lblLetreroNumeroTornillos.BackColor = System.Drawing.Color.Green
        Me.lblLetreroNumeroTornillos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroNumeroTornillos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroNumeroTornillos.ForeColor = System.Drawing.Color.White
        Me.lblLetreroNumeroTornillos.Location = New System.Drawing.Point(553, 242)
        Me.lblLetreroNumeroTornillos.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroNumeroTornillos.Name = "lblLetreroNumeroTornillos"
        Me.lblLetreroNumeroTornillos.Size = New System.Drawing.Size(252, 40)
        Me.lblLetreroNumeroTornillos.TabIndex = 471
        Me.lblLetreroNumeroTornillos.Text = "En cada patín se ponen dos tornillos,  uno a cada lado del alma. 4 en total"
        Me.lblLetreroNumeroTornillos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroNumeroTornillos.Visible = False
        '
        'lblDt
        '
        Me.lblDt.BackColor = System.Drawing.Color.White
        Me.lblDt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDt.Location = New System.Drawing.Point(575, 198)
        Me.lblDt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblDt.Name = "lblDt"
        Me.lblDt.Size = New System.Drawing.Size(35, 21)
        Me.lblDt.TabIndex = 479
        Me.lblDt.Text = "Dt ="
        Me.lblDt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDt.Visible = False
        '
        'lblLetreroFalla
        '
        Me.lblLetreroFalla.BackColor = System.Drawing.Color.Green
        Me.lblLetreroFalla.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroFalla.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroFalla.ForeColor = System.Drawing.Color.White
        Me.lblLetreroFalla.Location = New System.Drawing.Point(11, 404)
        Me.lblLetreroFalla.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroFalla.Name = "lblLetreroFalla"
        Me.lblLetreroFalla.Size = New System.Drawing.Size(507, 62)
        Me.lblLetreroFalla.TabIndex = 480
        Me.lblLetreroFalla.Text = resources.GetString("lblLetreroFalla.Text")
        Me.lblLetreroFalla.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroFalla.Visible = False
        '
        'lblPrMaxima
        '
        Me.lblPrMaxima.BackColor = System.Drawing.Color.White
        Me.lblPrMaxima.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrMaxima.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrMaxima.Location = New System.Drawing.Point(669, 513)
        Me.lblPrMaxima.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPrMaxima.Name = "lblPrMaxima"
        Me.lblPrMaxima.Size = New System.Drawing.Size(80, 24)
        Me.lblPrMaxima.TabIndex = 499
        Me.lblPrMaxima.Text = "Pr Máxima ="
        Me.lblPrMaxima.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPrMaxima.Visible = False
        '
        'lblResitenciaFluencia
        '
        Me.lblResitenciaFluencia.BackColor = System.Drawing.Color.Red
        Me.lblResitenciaFluencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResitenciaFluencia.ForeColor = System.Drawing.Color.White
        Me.lblResitenciaFluencia.Location = New System.Drawing.Point(22, 502)
        Me.lblResitenciaFluencia.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblResitenciaFluencia.Name = "lblResitenciaFluencia"
        Me.lblResitenciaFluencia.Size = New System.Drawing.Size(200, 40)
        Me.lblResitenciaFluencia.TabIndex = 498
        Me.lblResitenciaFluencia.Text = "Resistencia de diseño a la falla por Fluencia en el área total"
        Me.lblResitenciaFluencia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResitenciaFluencia.Visible = False
        '
        'lblcmRtInt
        '
        Me.lblcmRtInt.BackColor = System.Drawing.Color.White
        Me.lblcmRtInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRtInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRtInt.Location = New System.Drawing.Point(816, 526)
        Me.lblcmRtInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRtInt.Name = "lblcmRtInt"
        Me.lblcmRtInt.Size = New System.Drawing.Size(30, 21)
        Me.lblcmRtInt.TabIndex = 497
        Me.lblcmRtInt.Text = "kN"
        Me.lblcmRtInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRtInt.Visible = False
        '
        'txtRtInt
        '
        Me.txtRtInt.BackColor = System.Drawing.Color.White
        Me.txtRtInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRtInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRtInt.Location = New System.Drawing.Point(752, 526)
        Me.txtRtInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRtInt.Name = "txtRtInt"
        Me.txtRtInt.ReadOnly = True
        Me.txtRtInt.Size = New System.Drawing.Size(63, 21)
        Me.txtRtInt.TabIndex = 496
        Me.txtRtInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRtInt.Visible = False
        '
        'lblcmRuInt
        '
        Me.lblcmRuInt.BackColor = System.Drawing.Color.White
        Me.lblcmRuInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRuInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRuInt.Location = New System.Drawing.Point(976, 473)
        Me.lblcmRuInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRuInt.Name = "lblcmRuInt"
        Me.lblcmRuInt.Size = New System.Drawing.Size(29, 21)
        Me.lblcmRuInt.TabIndex = 495
        Me.lblcmRuInt.Text = "kN"
        Me.lblcmRuInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRuInt.Visible = False
        '
        'txtRuInt
        '
        Me.txtRuInt.BackColor = System.Drawing.Color.White
        Me.txtRuInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRuInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRuInt.Location = New System.Drawing.Point(912, 473)
        Me.txtRuInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRuInt.Name = "txtRuInt"
        Me.txtRuInt.ReadOnly = True
        Me.txtRuInt.Size = New System.Drawing.Size(63, 21)
        Me.txtRuInt.TabIndex = 494
        Me.txtRuInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRuInt.Visible = False
        '
        'lblcmRyInt
        '
        Me.lblcmRyInt.BackColor = System.Drawing.Color.White
        Me.lblcmRyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRyInt.Location = New System.Drawing.Point(388, 525)
        Me.lblcmRyInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRyInt.Name = "lblcmRyInt"
        Me.lblcmRyInt.Size = New System.Drawing.Size(29, 21)
        Me.lblcmRyInt.TabIndex = 493
        Me.lblcmRyInt.Text = "kN"
        Me.lblcmRyInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRyInt.Visible = False
        '
        'txtRyInt
        '
        Me.txtRyInt.BackColor = System.Drawing.Color.White
        Me.txtRyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRyInt.Location = New System.Drawing.Point(324, 525)
        Me.txtRyInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRyInt.Name = "txtRyInt"
        Me.txtRyInt.ReadOnly = True
        Me.txtRyInt.Size = New System.Drawing.Size(63, 21)
        Me.txtRyInt.TabIndex = 492
        Me.txtRyInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRyInt.Visible = False
        '
        'lblcmRu
        '
        Me.lblcmRu.BackColor = System.Drawing.Color.White
        Me.lblcmRu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRu.Location = New System.Drawing.Point(976, 450)
        Me.lblcmRu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRu.Name = "lblcmRu"
        Me.lblcmRu.Size = New System.Drawing.Size(29, 21)
        Me.lblcmRu.TabIndex = 491
        Me.lblcmRu.Text = "Ton"
        Me.lblcmRu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRu.Visible = False
        '
        'btnAdelante
        '
        Me.btnAdelante.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAdelante.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdelante.ForeColor = System.Drawing.Color.White
        Me.btnAdelante.Location = New System.Drawing.Point(911, 505)
        Me.btnAdelante.Name = "btnAdelante"
        Me.btnAdelante.Size = New System.Drawing.Size(75, 45)
        Me.btnAdelante.TabIndex = 490
        Me.btnAdelante.Text = "Adelante"
        Me.btnAdelante.UseVisualStyleBackColor = False
        '
        'lblcmRt
        '
        Me.lblcmRt.BackColor = System.Drawing.Color.White
        Me.lblcmRt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRt.Location = New System.Drawing.Point(816, 504)
        Me.lblcmRt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRt.Name = "lblcmRt"
        Me.lblcmRt.Size = New System.Drawing.Size(30, 21)
        Me.lblcmRt.TabIndex = 489
        Me.lblcmRt.Text = "Ton"
        Me.lblcmRt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRt.Visible = False
        '
        'txtRt
        '
        Me.txtRt.BackColor = System.Drawing.Color.White
        Me.txtRt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRt.Location = New System.Drawing.Point(752, 504)
        Me.txtRt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRt.Name = "txtRt"
        Me.txtRt.ReadOnly = True
        Me.txtRt.Size = New System.Drawing.Size(63, 21)
        Me.txtRt.TabIndex = 488
        Me.txtRt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRt.Visible = False
        '
        'lblRt
        '
        Me.lblRt.BackColor = System.Drawing.Color.Red
        Me.lblRt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRt.ForeColor = System.Drawing.Color.White
        Me.lblRt.Location = New System.Drawing.Point(448, 503)
        Me.lblRt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblRt.Name = "lblRt"
        Me.lblRt.Size = New System.Drawing.Size(215, 43)
        Me.lblRt.TabIndex = 487
        Me.lblRt.Text = "La resistencia de la sección será la menor de las resistencias"
        Me.lblRt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRt.Visible = False
        '
        'txtRu
        '
        Me.txtRu.BackColor = System.Drawing.Color.White
        Me.txtRu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRu.Location = New System.Drawing.Point(912, 450)
        Me.txtRu.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRu.Name = "txtRu"
        Me.txtRu.ReadOnly = True
        Me.txtRu.Size = New System.Drawing.Size(63, 21)
        Me.txtRu.TabIndex = 486
        Me.txtRu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRu.Visible = False
        '
        'pbxRu
        '
        Me.pbxRu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxRu.Image = CType(resources.GetObject("pbxRu.Image"), System.Drawing.Image)
        Me.pbxRu.Location = New System.Drawing.Point(810, 457)
        Me.pbxRu.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxRu.Name = "pbxRu"
        Me.pbxRu.Size = New System.Drawing.Size(101, 30)
        Me.pbxRu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxRu.TabIndex = 485
        Me.pbxRu.TabStop = False
        Me.pbxRu.Visible = False
        '
        'lblResisFu
        '
        Me.lblResisFu.BackColor = System.Drawing.Color.Red
        Me.lblResisFu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResisFu.ForeColor = System.Drawing.Color.White
        Me.lblResisFu.Location = New System.Drawing.Point(590, 452)
        Me.lblResisFu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblResisFu.Name = "lblResisFu"
        Me.lblResisFu.Size = New System.Drawing.Size(215, 36)
        Me.lblResisFu.TabIndex = 484
        Me.lblResisFu.Text = "Resistencia de diseño a la falla por fractura en el área neta"
        Me.lblResisFu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResisFu.Visible = False
        '
        'lblcmRy
        '
        Me.lblcmRy.BackColor = System.Drawing.Color.White
        Me.lblcmRy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRy.Location = New System.Drawing.Point(388, 503)
        Me.lblcmRy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRy.Name = "lblcmRy"
        Me.lblcmRy.Size = New System.Drawing.Size(29, 21)
        Me.lblcmRy.TabIndex = 483
        Me.lblcmRy.Text = "Ton"
        Me.lblcmRy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRy.Visible = False
        '
        'txtRy
        '
        Me.txtRy.BackColor = System.Drawing.Color.White
        Me.txtRy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRy.Location = New System.Drawing.Point(324, 503)
        Me.txtRy.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRy.Name = "txtRy"
        Me.txtRy.ReadOnly = True
        Me.txtRy.Size = New System.Drawing.Size(63, 21)
        Me.txtRy.TabIndex = 482
        Me.txtRy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRy.Visible = False
        '
        'pbxRy
        '
        Me.pbxRy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxRy.Image = CType(resources.GetObject("pbxRy.Image"), System.Drawing.Image)
        Me.pbxRy.Location = New System.Drawing.Point(228, 508)
        Me.pbxRy.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxRy.Name = "pbxRy"
        Me.pbxRy.Size = New System.Drawing.Size(95, 31)
        Me.pbxRy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxRy.TabIndex = 481
        Me.pbxRy.TabStop = False
        Me.pbxRy.Visible = False
        '
        'lblcmta
        '
        Me.lblcmta.BackColor = System.Drawing.Color.White
        Me.lblcmta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmta.Location = New System.Drawing.Point(1006, 71)
        Me.lblcmta.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmta.Name = "lblcmta"
        Me.lblcmta.Size = New System.Drawing.Size(29, 21)
        Me.lblcmta.TabIndex = 500
        Me.lblcmta.Text = "cm"
        Me.lblcmta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmAnTodoAtornillado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1054, 565)
        Me.Controls.Add(Me.lblcmta)
        Me.Controls.Add(Me.lblPrMaxima)
        Me.Controls.Add(Me.lblResitenciaFluencia)
        Me.Controls.Add(Me.lblcmRtInt)
        Me.Controls.Add(Me.txtRtInt)
        Me.Controls.Add(Me.lblcmRuInt)
        Me.Controls.Add(Me.txtRuInt)
        Me.Controls.Add(Me.lblcmRyInt)
        Me.Controls.Add(Me.txtRyInt)
        Me.Controls.Add(Me.lblcmRu)
        Me.Controls.Add(Me.btnAdelante)
        Me.Controls.Add(Me.lblcmRt)
        Me.Controls.Add(Me.txtRt)
        Me.Controls.Add(Me.lblRt)
        Me.Controls.Add(Me.txtRu)
        Me.Controls.Add(Me.pbxRu)
        Me.Controls.Add(Me.lblResisFu)
        Me.Controls.Add(Me.lblcmRy)
        Me.Controls.Add(Me.txtRy)
        Me.Controls.Add(Me.pbxRy)
        Me.Controls.Add(Me.lblLetreroFalla)
        Me.Controls.Add(Me.lblDt)
        Me.Controls.Add(Me.lblAneta)
        Me.Controls.Add(Me.txtna)
        Me.Controls.Add(Me.lblna)
        Me.Controls.Add(Me.lblLetrerona)
        Me.Controls.Add(Me.lblcmAn)
        Me.Controls.Add(Me.txtAn)
        Me.Controls.Add(Me.pbxAn)
        Me.Controls.Add(Me.txtn)
        Me.Controls.Add(Me.lbln)
        Me.Controls.Add(Me.lblLetreroNumeroTornillos)
        Me.Controls.Add(Me.lblcmFuInt)
        Me.Controls.Add(Me.txtFuInt)
        Me.Controls.Add(Me.lblcmFyInt)
        Me.Controls.Add(Me.txtFyInt)
        Me.Controls.Add(Me.txtNombre)
        Me.Controls.Add(Me.txth)
        Me.Controls.Add(Me.lblcmh)
        Me.Controls.Add(Me.lblh)
        Me.Controls.Add(Me.txttp)
        Me.Controls.Add(Me.lblcmtp)
        Me.Controls.Add(Me.lbltp)
        Me.Controls.Add(Me.txtbp)
        Me.Controls.Add(Me.lblcmbp)
        Me.Controls.Add(Me.lblbp)
        Me.Controls.Add(Me.lblAg)
        Me.Controls.Add(Me.lblcmDt)
        Me.Controls.Add(Me.txtDt)
        Me.Controls.Add(Me.lblcmFu)
        Me.Controls.Add(Me.txtFu)
        Me.Controls.Add(Me.lblFu)
        Me.Controls.Add(Me.lblcmFy)
        Me.Controls.Add(Me.txtFy)
        Me.Controls.Add(Me.lblFy)
        Me.Controls.Add(Me.lblcmAg)
        Me.Controls.Add(Me.txtAg)
        Me.Controls.Add(Me.txtDh)
        Me.Controls.Add(Me.lblcmDh)
        Me.Controls.Add(Me.pbxDh)
        Me.Controls.Add(Me.lblLetreroDiametro)
        Me.Controls.Add(Me.txtta)
        Me.Controls.Add(Me.lblta)
        Me.Controls.Add(Me.lblLetreroDatos)
        Me.Controls.Add(Me.pbxImagen)
        Me.Name = "frmAnTodoAtornillado"
        Me.Text = "Todo atornillado"
        CType(Me.pbxDh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxRu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxRy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblcmFuInt As System.Windows.Forms.Label
    Friend WithEvents txtFuInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFyInt As System.Windows.Forms.Label
    Friend WithEvents txtFyInt As System.Windows.Forms.TextBox
    Friend WithEvents txtNombre As System.Windows.Forms.TextBox
    Friend WithEvents txth As System.Windows.Forms.TextBox
    Friend WithEvents lblcmh As System.Windows.Forms.Label
    Friend WithEvents lblh As System.Windows.Forms.Label
    Friend WithEvents txttp As System.Windows.Forms.TextBox
    Friend WithEvents lblcmtp As System.Windows.Forms.Label
    Friend WithEvents lbltp As System.Windows.Forms.Label
    Friend WithEvents txtbp As System.Windows.Forms.TextBox
    Friend WithEvents lblcmbp As System.Windows.Forms.Label
    Friend WithEvents lblbp As System.Windows.Forms.Label
    Friend WithEvents lblAg As System.Windows.Forms.Label
    Friend WithEvents lblcmDt As System.Windows.Forms.Label
    Friend WithEvents txtDt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFu As System.Windows.Forms.Label
    Friend WithEvents txtFu As System.Windows.Forms.TextBox
    Friend WithEvents lblFu As System.Windows.Forms.Label
    Friend WithEvents lblcmFy As System.Windows.Forms.Label
    Friend WithEvents txtFy As System.Windows.Forms.TextBox
    Friend WithEvents lblFy As System.Windows.Forms.Label
    Friend WithEvents lblcmAg As System.Windows.Forms.Label
    Friend WithEvents txtAg As System.Windows.Forms.TextBox
    Friend WithEvents txtDh As System.Windows.Forms.TextBox
    Friend WithEvents lblcmDh As System.Windows.Forms.Label
    Friend WithEvents pbxDh As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetreroDiametro As System.Windows.Forms.Label
    Friend WithEvents txtta As System.Windows.Forms.TextBox
    Friend WithEvents lblta As System.Windows.Forms.Label
    Friend WithEvents lblLetreroDatos As System.Windows.Forms.Label
    Friend WithEvents pbxImagen As System.Windows.Forms.PictureBox
    Friend WithEvents lblAneta As System.Windows.Forms.Label
    Friend WithEvents txtna As System.Windows.Forms.TextBox
    Friend WithEvents lblna As System.Windows.Forms.Label
    Friend WithEvents lblLetrerona As System.Windows.Forms.Label
    Friend WithEvents lblcmAn As System.Windows.Forms.Label
    Friend WithEvents txtAn As System.Windows.Forms.TextBox
    Friend WithEvents pbxAn As System.Windows.Forms.PictureBox
    Friend WithEvents txtn As System.Windows.Forms.TextBox
    Friend WithEvents lbln As System.Windows.Forms.Label
    Friend WithEvents lblLetreroNumeroTornillos As System.Windows.Forms.Label
    Friend WithEvents lblDt As System.Windows.Forms.Label
    Friend WithEvents lblLetreroFalla As System.Windows.Forms.Label
    Friend WithEvents lblPrMaxima As System.Windows.Forms.Label
    Friend WithEvents lblResitenciaFluencia As System.Windows.Forms.Label
    Friend WithEvents lblcmRtInt As System.Windows.Forms.Label
    Friend WithEvents txtRtInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmRuInt As System.Windows.Forms.Label
    Friend WithEvents txtRuInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmRyInt As System.Windows.Forms.Label
    Friend WithEvents txtRyInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmRu As System.Windows.Forms.Label
    Friend WithEvents btnAdelante As System.Windows.Forms.Button
    Friend WithEvents lblcmRt As System.Windows.Forms.Label
    Friend WithEvents txtRt As System.Windows.Forms.TextBox
    Friend WithEvents lblRt As System.Windows.Forms.Label
    Friend WithEvents txtRu As System.Windows.Forms.TextBox
    Friend WithEvents pbxRu As System.Windows.Forms.PictureBox
    Friend WithEvents lblResisFu As System.Windows.Forms.Label
    Friend WithEvents lblcmRy As System.Windows.Forms.Label
    Friend WithEvents txtRy As System.Windows.Forms.TextBox
    Friend WithEvents pbxRy As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmta As System.Windows.Forms.Label
End Class

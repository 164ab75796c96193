<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIRAlmaSoldada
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIRAlmaSoldada))
        Me.lblcmta = New System.Windows.Forms.Label()
        Me.lblcmFuInt = New System.Windows.Forms.Label()
        Me.txtFuInt = New System.Windows.Forms.TextBox()
        Me.lblcmFyInt = New System.Windows.Forms.Label()
        Me.txtFyInt = New System.Windows.Forms.TextBox()
        Me.txtNombre = New System.Windows.Forms.TextBox()
        Me.txtd = New System.Windows.Forms.TextBox()
        Me.lblcmd = New System.Windows.Forms.Label()
        Me.lbld = New System.Windows.Forms.Label()
        Me.txttp = New System.Windows.Forms.TextBox()
        Me.lblcmtp = New System.Windows.Forms.Label()
        Me.lbltp = New System.Windows.Forms.Label()
        Me.txtbp = New System.Windows.Forms.TextBox()
        Me.lblcmbp = New System.Windows.Forms.Label()
        Me.lblbp = New System.Windows.Forms.Label()
        Me.lblAg = New System.Windows.Forms.Label()
        Me.lblcmFu = New System.Windows.Forms.Label()
        Me.txtFu = New System.Windows.Forms.TextBox()
        Me.lblFu = New System.Windows.Forms.Label()
        Me.lblcmFy = New System.Windows.Forms.Label()
        Me.txtFy = New System.Windows.Forms.TextBox()
        Me.lblFy = New System.Windows.Forms.Label()
        Me.lblcmAg = New System.Windows.Forms.Label()
        Me.txtAg = New System.Windows.Forms.TextBox()
        Me.txtta = New System.Windows.Forms.TextBox()
        Me.lblta = New System.Windows.Forms.Label()
        Me.lblLetreroDatos = New System.Windows.Forms.Label()
        Me.pbxImagen = New System.Windows.Forms.PictureBox()
        Me.lblcmX = New System.Windows.Forms.Label()
        Me.txte = New System.Windows.Forms.TextBox()
        Me.lblcme = New System.Windows.Forms.Label()
        Me.lble = New System.Windows.Forms.Label()
        Me.txtX = New System.Windows.Forms.TextBox()
        Me.lblLetreroePlaca = New System.Windows.Forms.Label()
        Me.txtL = New System.Windows.Forms.TextBox()
        Me.lblcmL = New System.Windows.Forms.Label()
        Me.lblL = New System.Windows.Forms.Label()
        Me.pbxX = New System.Windows.Forms.PictureBox()
        Me.txtw = New System.Windows.Forms.TextBox()
        Me.lblcmw = New System.Windows.Forms.Label()
        Me.lblw = New System.Windows.Forms.Label()
        Me.lblLetreroW = New System.Windows.Forms.Label()
        Me.lblLetreroL = New System.Windows.Forms.Label()
        Me.lblX = New System.Windows.Forms.Label()
        Me.lblU22w = New System.Windows.Forms.Label()
        Me.txtU22w = New System.Windows.Forms.TextBox()
        Me.lblU2L2w = New System.Windows.Forms.Label()
        Me.pbx2wL = New System.Windows.Forms.PictureBox()
        Me.txtU2L2w = New System.Windows.Forms.TextBox()
        Me.pbxL2w = New System.Windows.Forms.PictureBox()
        Me.lblU215w = New System.Windows.Forms.Label()
        Me.txtU215w = New System.Windows.Forms.TextBox()
        Me.pbx15w = New System.Windows.Forms.PictureBox()
        Me.lblLetreroU2 = New System.Windows.Forms.Label()
        Me.lblU1 = New System.Windows.Forms.Label()
        Me.txtU1 = New System.Windows.Forms.TextBox()
        Me.pbxU1 = New System.Windows.Forms.PictureBox()
        Me.lblU = New System.Windows.Forms.Label()
        Me.txtU = New System.Windows.Forms.TextBox()
        Me.lblU2MayorU1 = New System.Windows.Forms.Label()
        Me.lblPrMaxima = New System.Windows.Forms.Label()
        Me.lblResitenciaFluencia = New System.Windows.Forms.Label()
        Me.lblAreaNetaEfectiva = New System.Windows.Forms.Label()
        Me.lblcmRtInt = New System.Windows.Forms.Label()
        Me.txtRtInt = New System.Windows.Forms.TextBox()
        Me.lblcmRuInt = New System.Windows.Forms.Label()
        Me.txtRuInt = New System.Windows.Forms.TextBox()
        Me.lblcmRyInt = New System.Windows.Forms.Label()
        Me.txtRyInt = New System.Windows.Forms.TextBox()
        Me.lblcmRu = New System.Windows.Forms.Label()
        Me.lblcmAe = New System.Windows.Forms.Label()
        Me.txtAe = New System.Windows.Forms.TextBox()
        Me.pbxAe = New System.Windows.Forms.PictureBox()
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
        CType(Me.pbxImagen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx2wL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxL2w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx15w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxU1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxRu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxRy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblcmta
        '
        Me.lblcmta.BackColor = System.Drawing.Color.White
        Me.lblcmta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmta.Location = New System.Drawing.Point(992, 67)
        Me.lblcmta.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmta.Name = "lblcmta"
        Me.lblcmta.Size = New System.Drawing.Size(29, 21)
        Me.lblcmta.TabIndex = 528
        Me.lblcmta.Text = "cm"
        Me.lblcmta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmFuInt
        '
        Me.lblcmFuInt.BackColor = System.Drawing.Color.White
        Me.lblcmFuInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFuInt.Location = New System.Drawing.Point(909, 121)
        Me.lblcmFuInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFuInt.Name = "lblcmFuInt"
        Me.lblcmFuInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFuInt.TabIndex = 527
        Me.lblcmFuInt.Text = "MPa"
        Me.lblcmFuInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFuInt
        '
        Me.txtFuInt.BackColor = System.Drawing.Color.White
        Me.txtFuInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFuInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFuInt.Location = New System.Drawing.Point(862, 121)
        Me.txtFuInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFuInt.Name = "txtFuInt"
        Me.txtFuInt.ReadOnly = True
        Me.txtFuInt.Size = New System.Drawing.Size(46, 21)
        Me.txtFuInt.TabIndex = 526
        Me.txtFuInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmFyInt
        '
        Me.lblcmFyInt.BackColor = System.Drawing.Color.White
        Me.lblcmFyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFyInt.Location = New System.Drawing.Point(745, 121)
        Me.lblcmFyInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFyInt.Name = "lblcmFyInt"
        Me.lblcmFyInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFyInt.TabIndex = 525
        Me.lblcmFyInt.Text = "MPa"
        Me.lblcmFyInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFyInt
        '
        Me.txtFyInt.BackColor = System.Drawing.Color.White
        Me.txtFyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFyInt.Location = New System.Drawing.Point(698, 121)
        Me.txtFyInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFyInt.Name = "txtFyInt"
        Me.txtFyInt.ReadOnly = True
        Me.txtFyInt.Size = New System.Drawing.Size(46, 21)
        Me.txtFyInt.TabIndex = 524
        Me.txtFyInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtNombre
        '
        Me.txtNombre.BackColor = System.Drawing.Color.Yellow
        Me.txtNombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombre.Location = New System.Drawing.Point(465, 67)
        Me.txtNombre.Margin = New System.Windows.Forms.Padding(2)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.ReadOnly = True
        Me.txtNombre.Size = New System.Drawing.Size(101, 21)
        Me.txtNombre.TabIndex = 523
        Me.txtNombre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtd
        '
        Me.txtd.BackColor = System.Drawing.Color.White
        Me.txtd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtd.Location = New System.Drawing.Point(836, 67)
        Me.txtd.Margin = New System.Windows.Forms.Padding(2)
        Me.txtd.Name = "txtd"
        Me.txtd.ReadOnly = True
        Me.txtd.Size = New System.Drawing.Size(48, 21)
        Me.txtd.TabIndex = 520
        Me.txtd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmd
        '
        Me.lblcmd.BackColor = System.Drawing.Color.White
        Me.lblcmd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmd.Location = New System.Drawing.Point(886, 67)
        Me.lblcmd.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmd.Name = "lblcmd"
        Me.lblcmd.Size = New System.Drawing.Size(29, 21)
        Me.lblcmd.TabIndex = 522
        Me.lblcmd.Text = "cm"
        Me.lblcmd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbld
        '
        Me.lbld.BackColor = System.Drawing.Color.White
        Me.lbld.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbld.Location = New System.Drawing.Point(799, 67)
        Me.lbld.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbld.Name = "lbld"
        Me.lbld.Size = New System.Drawing.Size(35, 21)
        Me.lbld.TabIndex = 521
        Me.lbld.Text = "d ="
        Me.lbld.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txttp
        '
        Me.txttp.BackColor = System.Drawing.Color.White
        Me.txttp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttp.Location = New System.Drawing.Point(728, 67)
        Me.txttp.Margin = New System.Windows.Forms.Padding(2)
        Me.txttp.Name = "txttp"
        Me.txttp.ReadOnly = True
        Me.txttp.Size = New System.Drawing.Size(32, 21)
        Me.txttp.TabIndex = 503
        Me.txttp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmtp
        '
        Me.lblcmtp.BackColor = System.Drawing.Color.White
        Me.lblcmtp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmtp.Location = New System.Drawing.Point(762, 67)
        Me.lblcmtp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmtp.Name = "lblcmtp"
        Me.lblcmtp.Size = New System.Drawing.Size(29, 21)
        Me.lblcmtp.TabIndex = 519
        Me.lblcmtp.Text = "cm"
        Me.lblcmtp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltp
        '
        Me.lbltp.BackColor = System.Drawing.Color.White
        Me.lbltp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp.Location = New System.Drawing.Point(691, 67)
        Me.lbltp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbltp.Name = "lbltp"
        Me.lbltp.Size = New System.Drawing.Size(35, 21)
        Me.lbltp.TabIndex = 518
        Me.lbltp.Text = "tp ="
        Me.lbltp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtbp
        '
        Me.txtbp.BackColor = System.Drawing.Color.White
        Me.txtbp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbp.Location = New System.Drawing.Point(611, 67)
        Me.txtbp.Margin = New System.Windows.Forms.Padding(2)
        Me.txtbp.Name = "txtbp"
        Me.txtbp.ReadOnly = True
        Me.txtbp.Size = New System.Drawing.Size(38, 21)
        Me.txtbp.TabIndex = 502
        Me.txtbp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmbp
        '
        Me.lblcmbp.BackColor = System.Drawing.Color.White
        Me.lblcmbp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmbp.Location = New System.Drawing.Point(651, 67)
        Me.lblcmbp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmbp.Name = "lblcmbp"
        Me.lblcmbp.Size = New System.Drawing.Size(30, 21)
        Me.lblcmbp.TabIndex = 517
        Me.lblcmbp.Text = "cm"
        Me.lblcmbp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblbp
        '
        Me.lblbp.BackColor = System.Drawing.Color.White
        Me.lblbp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblbp.Location = New System.Drawing.Point(576, 67)
        Me.lblbp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblbp.Name = "lblbp"
        Me.lblbp.Size = New System.Drawing.Size(35, 21)
        Me.lblbp.TabIndex = 516
        Me.lblbp.Text = "bp ="
        Me.lblbp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAg
        '
        Me.lblAg.BackColor = System.Drawing.Color.White
        Me.lblAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAg.Location = New System.Drawing.Point(522, 109)
        Me.lblAg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblAg.Name = "lblAg"
        Me.lblAg.Size = New System.Drawing.Size(35, 21)
        Me.lblAg.TabIndex = 515
        Me.lblAg.Text = "Ag ="
        Me.lblAg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmFu
        '
        Me.lblcmFu.BackColor = System.Drawing.Color.White
        Me.lblcmFu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFu.Location = New System.Drawing.Point(909, 99)
        Me.lblcmFu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFu.Name = "lblcmFu"
        Me.lblcmFu.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFu.TabIndex = 514
        Me.lblcmFu.Text = "kg/cm2"
        Me.lblcmFu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFu
        '
        Me.txtFu.BackColor = System.Drawing.Color.White
        Me.txtFu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFu.Location = New System.Drawing.Point(862, 99)
        Me.txtFu.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFu.Name = "txtFu"
        Me.txtFu.ReadOnly = True
        Me.txtFu.Size = New System.Drawing.Size(46, 21)
        Me.txtFu.TabIndex = 507
        Me.txtFu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFu
        '
        Me.lblFu.BackColor = System.Drawing.Color.White
        Me.lblFu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFu.Location = New System.Drawing.Point(825, 109)
        Me.lblFu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFu.Name = "lblFu"
        Me.lblFu.Size = New System.Drawing.Size(35, 21)
        Me.lblFu.TabIndex = 513
        Me.lblFu.Text = "Fu ="
        Me.lblFu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmFy
        '
        Me.lblcmFy.BackColor = System.Drawing.Color.White
        Me.lblcmFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFy.Location = New System.Drawing.Point(745, 99)
        Me.lblcmFy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFy.Name = "lblcmFy"
        Me.lblcmFy.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFy.TabIndex = 512
        Me.lblcmFy.Text = "kg/cm2"
        Me.lblcmFy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFy
        '
        Me.txtFy.BackColor = System.Drawing.Color.White
        Me.txtFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFy.Location = New System.Drawing.Point(698, 99)
        Me.txtFy.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFy.Name = "txtFy"
        Me.txtFy.ReadOnly = True
        Me.txtFy.Size = New System.Drawing.Size(46, 21)
        Me.txtFy.TabIndex = 506
        Me.txtFy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFy
        '
        Me.lblFy.BackColor = System.Drawing.Color.White
        Me.lblFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFy.Location = New System.Drawing.Point(661, 109)
        Me.lblFy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFy.Name = "lblFy"
        Me.lblFy.Size = New System.Drawing.Size(35, 21)
        Me.lblFy.TabIndex = 511
        Me.lblFy.Text = "Fy ="
        Me.lblFy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmAg
        '
        Me.lblcmAg.BackColor = System.Drawing.Color.White
        Me.lblcmAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAg.Location = New System.Drawing.Point(609, 109)
        Me.lblcmAg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmAg.Name = "lblcmAg"
        Me.lblcmAg.Size = New System.Drawing.Size(35, 21)
        Me.lblcmAg.TabIndex = 510
        Me.lblcmAg.Text = "cm2"
        Me.lblcmAg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtAg
        '
        Me.txtAg.BackColor = System.Drawing.Color.White
        Me.txtAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAg.Location = New System.Drawing.Point(559, 109)
        Me.txtAg.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAg.Name = "txtAg"
        Me.txtAg.ReadOnly = True
        Me.txtAg.Size = New System.Drawing.Size(48, 21)
        Me.txtAg.TabIndex = 505
        Me.txtAg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtta
        '
        Me.txtta.BackColor = System.Drawing.Color.White
        Me.txtta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtta.Location = New System.Drawing.Point(958, 67)
        Me.txtta.Margin = New System.Windows.Forms.Padding(2)
        Me.txtta.Name = "txtta"
        Me.txtta.ReadOnly = True
        Me.txtta.Size = New System.Drawing.Size(32, 21)
        Me.txtta.TabIndex = 504
        Me.txtta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblta
        '
        Me.lblta.BackColor = System.Drawing.Color.White
        Me.lblta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblta.Location = New System.Drawing.Point(922, 67)
        Me.lblta.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblta.Name = "lblta"
        Me.lblta.Size = New System.Drawing.Size(35, 21)
        Me.lblta.TabIndex = 509
        Me.lblta.Text = "ta ="
        Me.lblta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLetreroDatos
        '
        Me.lblLetreroDatos.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.lblLetreroDatos.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroDatos.ForeColor = System.Drawing.Color.White
        Me.lblLetreroDatos.Location = New System.Drawing.Point(498, 9)
        Me.lblLetreroDatos.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroDatos.Name = "lblLetreroDatos"
        Me.lblLetreroDatos.Size = New System.Drawing.Size(494, 38)
        Me.lblLetreroDatos.TabIndex = 508
        Me.lblLetreroDatos.Text = "Procedimiento para calcular la Resistencia a Tensión de una sección IR, conectada" & _
            " con un par de placas en el alma"
        Me.lblLetreroDatos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbxImagen
        '
        Me.pbxImagen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxImagen.Image = CType(resources.GetObject("pbxImagen.Image"), System.Drawing.Image)
        Me.pbxImagen.Location = New System.Drawing.Point(11, 32)
        Me.pbxImagen.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxImagen.Name = "pbxImagen"
        Me.pbxImagen.Size = New System.Drawing.Size(426, 316)
        Me.pbxImagen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxImagen.TabIndex = 501
        Me.pbxImagen.TabStop = False
        '
        'lblcmX
        '
        Me.lblcmX.BackColor = System.Drawing.Color.White
        Me.lblcmX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmX.Location = New System.Drawing.Point(911, 335)
        Me.lblcmX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmX.Name = "lblcmX"
        Me.lblcmX.Size = New System.Drawing.Size(29, 21)
        Me.lblcmX.TabIndex = 539
        Me.lblcmX.Text = "cm"
        Me.lblcmX.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblcmX.Visible = False
        '
        'txte
        '
        Me.txte.BackColor = System.Drawing.Color.White
        Me.txte.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txte.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txte.Location = New System.Drawing.Point(822, 177)
        Me.txte.Margin = New System.Windows.Forms.Padding(2)
        Me.txte.Name = "txte"
        Me.txte.Size = New System.Drawing.Size(56, 21)
        Me.txte.TabIndex = 536
        Me.txte.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txte.Visible = False
        '
        'lblcme
        '
        Me.lblcme.BackColor = System.Drawing.Color.White
        Me.lblcme.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcme.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcme.Location = New System.Drawing.Point(879, 177)
        Me.lblcme.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcme.Name = "lblcme"
        Me.lblcme.Size = New System.Drawing.Size(29, 21)
        Me.lblcme.TabIndex = 538
        Me.lblcme.Text = "cm"
        Me.lblcme.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcme.Visible = False
        '
        'lble
        '
        Me.lble.BackColor = System.Drawing.Color.White
        Me.lble.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lble.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lble.Location = New System.Drawing.Point(786, 177)
        Me.lble.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lble.Name = "lble"
        Me.lble.Size = New System.Drawing.Size(35, 21)
        Me.lble.TabIndex = 537
        Me.lble.Text = "e ="
        Me.lble.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lble.Visible = False
        '
        'txtX
        '
        Me.txtX.BackColor = System.Drawing.Color.White
        Me.txtX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX.Location = New System.Drawing.Point(875, 335)
        Me.txtX.Margin = New System.Windows.Forms.Padding(2)
        Me.txtX.Name = "txtX"
        Me.txtX.ReadOnly = True
        Me.txtX.Size = New System.Drawing.Size(35, 21)
        Me.txtX.TabIndex = 535
        Me.txtX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtX.Visible = False
        '
        'lblLetreroePlaca
        '
        Me.lblLetreroePlaca.BackColor = System.Drawing.Color.Green
        Me.lblLetreroePlaca.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroePlaca.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroePlaca.ForeColor = System.Drawing.Color.White
        Me.lblLetreroePlaca.Location = New System.Drawing.Point(578, 177)
        Me.lblLetreroePlaca.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroePlaca.Name = "lblLetreroePlaca"
        Me.lblLetreroePlaca.Size = New System.Drawing.Size(166, 24)
        Me.lblLetreroePlaca.TabIndex = 534
        Me.lblLetreroePlaca.Text = "Espesor de las placas"
        Me.lblLetreroePlaca.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroePlaca.Visible = False
        '
        'txtL
        '
        Me.txtL.BackColor = System.Drawing.Color.White
        Me.txtL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtL.Location = New System.Drawing.Point(822, 274)
        Me.txtL.Margin = New System.Windows.Forms.Padding(2)
        Me.txtL.Name = "txtL"
        Me.txtL.Size = New System.Drawing.Size(56, 21)
        Me.txtL.TabIndex = 531
        Me.txtL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtL.Visible = False
        '
        'lblcmL
        '
        Me.lblcmL.BackColor = System.Drawing.Color.White
        Me.lblcmL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmL.Location = New System.Drawing.Point(879, 274)
        Me.lblcmL.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmL.Name = "lblcmL"
        Me.lblcmL.Size = New System.Drawing.Size(29, 21)
        Me.lblcmL.TabIndex = 533
        Me.lblcmL.Text = "cm"
        Me.lblcmL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmL.Visible = False
        '
        'lblL
        '
        Me.lblL.BackColor = System.Drawing.Color.White
        Me.lblL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL.Location = New System.Drawing.Point(786, 274)
        Me.lblL.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblL.Name = "lblL"
        Me.lblL.Size = New System.Drawing.Size(35, 21)
        Me.lblL.TabIndex = 532
        Me.lblL.Text = "L ="
        Me.lblL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblL.Visible = False
        '
        'pbxX
        '
        Me.pbxX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxX.Image = CType(resources.GetObject("pbxX.Image"), System.Drawing.Image)
        Me.pbxX.Location = New System.Drawing.Point(799, 322)
        Me.pbxX.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxX.Name = "pbxX"
        Me.pbxX.Size = New System.Drawing.Size(73, 48)
        Me.pbxX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxX.TabIndex = 529
        Me.pbxX.TabStop = False
        Me.pbxX.Visible = False
        '
        'txtw
        '
        Me.txtw.BackColor = System.Drawing.Color.White
        Me.txtw.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtw.Location = New System.Drawing.Point(822, 223)
        Me.txtw.Margin = New System.Windows.Forms.Padding(2)
        Me.txtw.Name = "txtw"
        Me.txtw.Size = New System.Drawing.Size(56, 21)
        Me.txtw.TabIndex = 541
        Me.txtw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtw.Visible = False
        '
        'lblcmw
        '
        Me.lblcmw.BackColor = System.Drawing.Color.White
        Me.lblcmw.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmw.Location = New System.Drawing.Point(879, 223)
        Me.lblcmw.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmw.Name = "lblcmw"
        Me.lblcmw.Size = New System.Drawing.Size(29, 21)
        Me.lblcmw.TabIndex = 543
        Me.lblcmw.Text = "cm"
        Me.lblcmw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmw.Visible = False
        '
        'lblw
        '
        Me.lblw.BackColor = System.Drawing.Color.White
        Me.lblw.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblw.Location = New System.Drawing.Point(786, 223)
        Me.lblw.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblw.Name = "lblw"
        Me.lblw.Size = New System.Drawing.Size(35, 21)
        Me.lblw.TabIndex = 542
        Me.lblw.Text = "w ="
        Me.lblw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblw.Visible = False
        '
        'lblLetreroW
        '
        Me.lblLetreroW.BackColor = System.Drawing.Color.Green
        Me.lblLetreroW.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroW.ForeColor = System.Drawing.Color.White
        Me.lblLetreroW.Location = New System.Drawing.Point(578, 223)
        Me.lblLetreroW.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroW.Name = "lblLetreroW"
        Me.lblLetreroW.Size = New System.Drawing.Size(166, 24)
        Me.lblLetreroW.TabIndex = 540
        Me.lblLetreroW.Text = "Ancho de las placas"
        Me.lblLetreroW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroW.Visible = False
        '
        'lblLetreroL
        '
        Me.lblLetreroL.BackColor = System.Drawing.Color.Green
        Me.lblLetreroL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroL.ForeColor = System.Drawing.Color.White
        Me.lblLetreroL.Location = New System.Drawing.Point(576, 274)
        Me.lblLetreroL.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroL.Name = "lblLetreroL"
        Me.lblLetreroL.Size = New System.Drawing.Size(168, 24)
        Me.lblLetreroL.TabIndex = 544
        Me.lblLetreroL.Text = "Longitud de soldaduras"
        Me.lblLetreroL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroL.Visible = False
        '
        'lblX
        '
        Me.lblX.BackColor = System.Drawing.Color.Green
        Me.lblX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblX.ForeColor = System.Drawing.Color.White
        Me.lblX.Location = New System.Drawing.Point(556, 335)
        Me.lblX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblX.Name = "lblX"
        Me.lblX.Size = New System.Drawing.Size(230, 24)
        Me.lblX.TabIndex = 545
        Me.lblX.Text = "Cálculo del del valor de X del C.G."
        Me.lblX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblX.Visible = False
        '
        'lblU22w
        '
        Me.lblU22w.BackColor = System.Drawing.Color.White
        Me.lblU22w.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblU22w.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU22w.Location = New System.Drawing.Point(398, 433)
        Me.lblU22w.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblU22w.Name = "lblU22w"
        Me.lblU22w.Size = New System.Drawing.Size(35, 21)
        Me.lblU22w.TabIndex = 551
        Me.lblU22w.Text = "U2 ="
        Me.lblU22w.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblU22w.Visible = False
        '
        'txtU22w
        '
        Me.txtU22w.BackColor = System.Drawing.Color.White
        Me.txtU22w.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtU22w.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU22w.Location = New System.Drawing.Point(435, 433)
        Me.txtU22w.Margin = New System.Windows.Forms.Padding(2)
        Me.txtU22w.Name = "txtU22w"
        Me.txtU22w.ReadOnly = True
        Me.txtU22w.Size = New System.Drawing.Size(35, 21)
        Me.txtU22w.TabIndex = 550
        Me.txtU22w.Text = "0.87"
        Me.txtU22w.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtU22w.Visible = False
        '
        'lblU2L2w
        '
        Me.lblU2L2w.BackColor = System.Drawing.Color.White
        Me.lblU2L2w.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblU2L2w.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU2L2w.Location = New System.Drawing.Point(398, 396)
        Me.lblU2L2w.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblU2L2w.Name = "lblU2L2w"
        Me.lblU2L2w.Size = New System.Drawing.Size(35, 21)
        Me.lblU2L2w.TabIndex = 549
        Me.lblU2L2w.Text = "U2 ="
        Me.lblU2L2w.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblU2L2w.Visible = False
        '
        'pbx2wL
        '
        Me.pbx2wL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbx2wL.Image = CType(resources.GetObject("pbx2wL.Image"), System.Drawing.Image)
        Me.pbx2wL.Location = New System.Drawing.Point(289, 433)
        Me.pbx2wL.Margin = New System.Windows.Forms.Padding(2)
        Me.pbx2wL.Name = "pbx2wL"
        Me.pbx2wL.Size = New System.Drawing.Size(100, 24)
        Me.pbx2wL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbx2wL.TabIndex = 548
        Me.pbx2wL.TabStop = False
        Me.pbx2wL.Visible = False
        '
        'txtU2L2w
        '
        Me.txtU2L2w.BackColor = System.Drawing.Color.White
        Me.txtU2L2w.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtU2L2w.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU2L2w.Location = New System.Drawing.Point(435, 397)
        Me.txtU2L2w.Margin = New System.Windows.Forms.Padding(2)
        Me.txtU2L2w.Name = "txtU2L2w"
        Me.txtU2L2w.ReadOnly = True
        Me.txtU2L2w.Size = New System.Drawing.Size(35, 21)
        Me.txtU2L2w.TabIndex = 547
        Me.txtU2L2w.Text = "1.00"
        Me.txtU2L2w.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtU2L2w.Visible = False
        '
        'pbxL2w
        '
        Me.pbxL2w.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxL2w.Image = CType(resources.GetObject("pbxL2w.Image"), System.Drawing.Image)
        Me.pbxL2w.Location = New System.Drawing.Point(289, 397)
        Me.pbxL2w.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxL2w.Name = "pbxL2w"
        Me.pbxL2w.Size = New System.Drawing.Size(56, 24)
        Me.pbxL2w.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxL2w.TabIndex = 546
        Me.pbxL2w.TabStop = False
        Me.pbxL2w.Visible = False
        '
        'lblU215w
        '
        Me.lblU215w.BackColor = System.Drawing.Color.White
        Me.lblU215w.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblU215w.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU215w.Location = New System.Drawing.Point(398, 473)
        Me.lblU215w.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblU215w.Name = "lblU215w"
        Me.lblU215w.Size = New System.Drawing.Size(35, 21)
        Me.lblU215w.TabIndex = 554
        Me.lblU215w.Text = "U2 ="
        Me.lblU215w.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblU215w.Visible = False
        '
        'txtU215w
        '
        Me.txtU215w.BackColor = System.Drawing.Color.White
        Me.txtU215w.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtU215w.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU215w.Location = New System.Drawing.Point(435, 473)
        Me.txtU215w.Margin = New System.Windows.Forms.Padding(2)
        Me.txtU215w.Name = "txtU215w"
        Me.txtU215w.ReadOnly = True
        Me.txtU215w.Size = New System.Drawing.Size(35, 21)
        Me.txtU215w.TabIndex = 553
        Me.txtU215w.Text = "0.75"
        Me.txtU215w.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtU215w.Visible = False
        '
        'pbx15w
        '
        Me.pbx15w.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbx15w.Image = CType(resources.GetObject("pbx15w.Image"), System.Drawing.Image)
        Me.pbx15w.Location = New System.Drawing.Point(289, 473)
        Me.pbx15w.Margin = New System.Windows.Forms.Padding(2)
        Me.pbx15w.Name = "pbx15w"
        Me.pbx15w.Size = New System.Drawing.Size(93, 24)
        Me.pbx15w.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbx15w.TabIndex = 552
        Me.pbx15w.TabStop = False
        Me.pbx15w.Visible = False
        '
        'lblLetreroU2
        '
        Me.lblLetreroU2.BackColor = System.Drawing.Color.Green
        Me.lblLetreroU2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroU2.ForeColor = System.Drawing.Color.White
        Me.lblLetreroU2.Location = New System.Drawing.Point(59, 405)
        Me.lblLetreroU2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroU2.Name = "lblLetreroU2"
        Me.lblLetreroU2.Size = New System.Drawing.Size(200, 49)
        Me.lblLetreroU2.TabIndex = 555
        Me.lblLetreroU2.Text = "Cálculo U2 según la relación del ancho W y la longitud L"
        Me.lblLetreroU2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroU2.Visible = False
        '
        'lblU1
        '
        Me.lblU1.BackColor = System.Drawing.Color.Green
        Me.lblU1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU1.ForeColor = System.Drawing.Color.White
        Me.lblU1.Location = New System.Drawing.Point(635, 397)
        Me.lblU1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblU1.Name = "lblU1"
        Me.lblU1.Size = New System.Drawing.Size(125, 40)
        Me.lblU1.TabIndex = 558
        Me.lblU1.Text = "Con el valor de X y de L se calcula U1"
        Me.lblU1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblU1.Visible = False
        '
        'txtU1
        '
        Me.txtU1.BackColor = System.Drawing.Color.White
        Me.txtU1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtU1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU1.Location = New System.Drawing.Point(845, 407)
        Me.txtU1.Margin = New System.Windows.Forms.Padding(2)
        Me.txtU1.Name = "txtU1"
        Me.txtU1.ReadOnly = True
        Me.txtU1.Size = New System.Drawing.Size(35, 21)
        Me.txtU1.TabIndex = 557
        Me.txtU1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtU1.Visible = False
        '
        'pbxU1
        '
        Me.pbxU1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxU1.Image = CType(resources.GetObject("pbxU1.Image"), System.Drawing.Image)
        Me.pbxU1.Location = New System.Drawing.Point(768, 396)
        Me.pbxU1.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxU1.Name = "pbxU1"
        Me.pbxU1.Size = New System.Drawing.Size(73, 44)
        Me.pbxU1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxU1.TabIndex = 556
        Me.pbxU1.TabStop = False
        Me.pbxU1.Visible = False
        '
        'lblU
        '
        Me.lblU.BackColor = System.Drawing.Color.White
        Me.lblU.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU.Location = New System.Drawing.Point(615, 473)
        Me.lblU.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblU.Name = "lblU"
        Me.lblU.Size = New System.Drawing.Size(64, 21)
        Me.lblU.TabIndex = 561
        Me.lblU.Text = "U = U1 ="
        Me.lblU.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblU.Visible = False
        '
        'txtU
        '
        Me.txtU.BackColor = System.Drawing.Color.White
        Me.txtU.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU.Location = New System.Drawing.Point(681, 473)
        Me.txtU.Margin = New System.Windows.Forms.Padding(2)
        Me.txtU.Name = "txtU"
        Me.txtU.ReadOnly = True
        Me.txtU.Size = New System.Drawing.Size(35, 21)
        Me.txtU.TabIndex = 560
        Me.txtU.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtU.Visible = False
        '
        'lblU2MayorU1
        '
        Me.lblU2MayorU1.BackColor = System.Drawing.Color.White
        Me.lblU2MayorU1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblU2MayorU1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU2MayorU1.Location = New System.Drawing.Point(518, 473)
        Me.lblU2MayorU1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblU2MayorU1.Name = "lblU2MayorU1"
        Me.lblU2MayorU1.Size = New System.Drawing.Size(70, 21)
        Me.lblU2MayorU1.TabIndex = 559
        Me.lblU2MayorU1.Text = "U2 > U1"
        Me.lblU2MayorU1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblU2MayorU1.Visible = False
        '
        'lblPrMaxima
        '
        Me.lblPrMaxima.BackColor = System.Drawing.Color.White
        Me.lblPrMaxima.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrMaxima.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrMaxima.Location = New System.Drawing.Point(682, 596)
        Me.lblPrMaxima.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPrMaxima.Name = "lblPrMaxima"
        Me.lblPrMaxima.Size = New System.Drawing.Size(80, 24)
        Me.lblPrMaxima.TabIndex = 584
        Me.lblPrMaxima.Text = "Pr Máxima ="
        Me.lblPrMaxima.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPrMaxima.Visible = False
        '
        'lblResitenciaFluencia
        '
        Me.lblResitenciaFluencia.BackColor = System.Drawing.Color.Red
        Me.lblResitenciaFluencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResitenciaFluencia.ForeColor = System.Drawing.Color.White
        Me.lblResitenciaFluencia.Location = New System.Drawing.Point(27, 580)
        Me.lblResitenciaFluencia.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblResitenciaFluencia.Name = "lblResitenciaFluencia"
        Me.lblResitenciaFluencia.Size = New System.Drawing.Size(200, 40)
        Me.lblResitenciaFluencia.TabIndex = 583
        Me.lblResitenciaFluencia.Text = "Resistencia de diseño a la falla por Fluencia en el área total"
        Me.lblResitenciaFluencia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResitenciaFluencia.Visible = False
        '
        'lblAreaNetaEfectiva
        '
        Me.lblAreaNetaEfectiva.BackColor = System.Drawing.Color.Green
        Me.lblAreaNetaEfectiva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAreaNetaEfectiva.ForeColor = System.Drawing.Color.White
        Me.lblAreaNetaEfectiva.Location = New System.Drawing.Point(734, 470)
        Me.lblAreaNetaEfectiva.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblAreaNetaEfectiva.Name = "lblAreaNetaEfectiva"
        Me.lblAreaNetaEfectiva.Size = New System.Drawing.Size(125, 24)
        Me.lblAreaNetaEfectiva.TabIndex = 582
        Me.lblAreaNetaEfectiva.Text = "Area Neta Efectiva"
        Me.lblAreaNetaEfectiva.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAreaNetaEfectiva.Visible = False
        '
        'lblcmRtInt
        '
        Me.lblcmRtInt.BackColor = System.Drawing.Color.White
        Me.lblcmRtInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRtInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRtInt.Location = New System.Drawing.Point(829, 609)
        Me.lblcmRtInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRtInt.Name = "lblcmRtInt"
        Me.lblcmRtInt.Size = New System.Drawing.Size(30, 21)
        Me.lblcmRtInt.TabIndex = 581
        Me.lblcmRtInt.Text = "kN"
        Me.lblcmRtInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRtInt.Visible = False
        '
        'txtRtInt
        '
        Me.txtRtInt.BackColor = System.Drawing.Color.White
        Me.txtRtInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRtInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRtInt.Location = New System.Drawing.Point(765, 609)
        Me.txtRtInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRtInt.Name = "txtRtInt"
        Me.txtRtInt.ReadOnly = True
        Me.txtRtInt.Size = New System.Drawing.Size(63, 21)
        Me.txtRtInt.TabIndex = 580
        Me.txtRtInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRtInt.Visible = False
        '
        'lblcmRuInt
        '
        Me.lblcmRuInt.BackColor = System.Drawing.Color.White
        Me.lblcmRuInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRuInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRuInt.Location = New System.Drawing.Point(985, 544)
        Me.lblcmRuInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRuInt.Name = "lblcmRuInt"
        Me.lblcmRuInt.Size = New System.Drawing.Size(29, 21)
        Me.lblcmRuInt.TabIndex = 579
        Me.lblcmRuInt.Text = "kN"
        Me.lblcmRuInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRuInt.Visible = False
        '
        'txtRuInt
        '
        Me.txtRuInt.BackColor = System.Drawing.Color.White
        Me.txtRuInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRuInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRuInt.Location = New System.Drawing.Point(921, 544)
        Me.txtRuInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRuInt.Name = "txtRuInt"
        Me.txtRuInt.ReadOnly = True
        Me.txtRuInt.Size = New System.Drawing.Size(63, 21)
        Me.txtRuInt.TabIndex = 578
        Me.txtRuInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRuInt.Visible = False
        '
        'lblcmRyInt
        '
        Me.lblcmRyInt.BackColor = System.Drawing.Color.White
        Me.lblcmRyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRyInt.Location = New System.Drawing.Point(393, 603)
        Me.lblcmRyInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRyInt.Name = "lblcmRyInt"
        Me.lblcmRyInt.Size = New System.Drawing.Size(29, 21)
        Me.lblcmRyInt.TabIndex = 577
        Me.lblcmRyInt.Text = "kN"
        Me.lblcmRyInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRyInt.Visible = False
        '
        'txtRyInt
        '
        Me.txtRyInt.BackColor = System.Drawing.Color.White
        Me.txtRyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRyInt.Location = New System.Drawing.Point(329, 603)
        Me.txtRyInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRyInt.Name = "txtRyInt"
        Me.txtRyInt.ReadOnly = True
        Me.txtRyInt.Size = New System.Drawing.Size(63, 21)
        Me.txtRyInt.TabIndex = 576
        Me.txtRyInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRyInt.Visible = False
        '
        'lblcmRu
        '
        Me.lblcmRu.BackColor = System.Drawing.Color.White
        Me.lblcmRu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRu.Location = New System.Drawing.Point(985, 521)
        Me.lblcmRu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRu.Name = "lblcmRu"
        Me.lblcmRu.Size = New System.Drawing.Size(29, 21)
        Me.lblcmRu.TabIndex = 575
        Me.lblcmRu.Text = "Ton"
        Me.lblcmRu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRu.Visible = False
        '
        'lblcmAe
        '
        Me.lblcmAe.BackColor = System.Drawing.Color.White
        Me.lblcmAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAe.Location = New System.Drawing.Point(993, 472)
        Me.lblcmAe.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmAe.Name = "lblcmAe"
        Me.lblcmAe.Size = New System.Drawing.Size(30, 21)
        Me.lblcmAe.TabIndex = 574
        Me.lblcmAe.Text = "cm2"
        Me.lblcmAe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmAe.Visible = False
        '
        'txtAe
        '
        Me.txtAe.BackColor = System.Drawing.Color.White
        Me.txtAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAe.Location = New System.Drawing.Point(944, 472)
        Me.txtAe.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAe.Name = "txtAe"
        Me.txtAe.ReadOnly = True
        Me.txtAe.Size = New System.Drawing.Size(48, 21)
        Me.txtAe.TabIndex = 573
        Me.txtAe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAe.Visible = False
        '
        'pbxAe
        '
        Me.pbxAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAe.Image = CType(resources.GetObject("pbxAe.Image"), System.Drawing.Image)
        Me.pbxAe.Location = New System.Drawing.Point(865, 467)
        Me.pbxAe.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxAe.Name = "pbxAe"
        Me.pbxAe.Size = New System.Drawing.Size(77, 28)
        Me.pbxAe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxAe.TabIndex = 572
        Me.pbxAe.TabStop = False
        Me.pbxAe.Visible = False
        '
        'btnAdelante
        '
        Me.btnAdelante.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAdelante.ForeColor = System.Drawing.Color.White
        Me.btnAdelante.Location = New System.Drawing.Point(931, 597)
        Me.btnAdelante.Name = "btnAdelante"
        Me.btnAdelante.Size = New System.Drawing.Size(75, 43)
        Me.btnAdelante.TabIndex = 571
        Me.btnAdelante.Text = "Adelante"
        Me.btnAdelante.UseVisualStyleBackColor = False
        '
        'lblcmRt
        '
        Me.lblcmRt.BackColor = System.Drawing.Color.White
        Me.lblcmRt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRt.Location = New System.Drawing.Point(829, 587)
        Me.lblcmRt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRt.Name = "lblcmRt"
        Me.lblcmRt.Size = New System.Drawing.Size(30, 21)
        Me.lblcmRt.TabIndex = 570
        Me.lblcmRt.Text = "Ton"
        Me.lblcmRt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRt.Visible = False
        '
        'txtRt
        '
        Me.txtRt.BackColor = System.Drawing.Color.White
        Me.txtRt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRt.Location = New System.Drawing.Point(765, 587)
        Me.txtRt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRt.Name = "txtRt"
        Me.txtRt.ReadOnly = True
        Me.txtRt.Size = New System.Drawing.Size(63, 21)
        Me.txtRt.TabIndex = 569
        Me.txtRt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRt.Visible = False
        '
        'lblRt
        '
        Me.lblRt.BackColor = System.Drawing.Color.Red
        Me.lblRt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRt.ForeColor = System.Drawing.Color.White
        Me.lblRt.Location = New System.Drawing.Point(461, 586)
        Me.lblRt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblRt.Name = "lblRt"
        Me.lblRt.Size = New System.Drawing.Size(215, 43)
        Me.lblRt.TabIndex = 568
        Me.lblRt.Text = "La resistencia de la sección será la menor de las resistencias"
        Me.lblRt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRt.Visible = False
        '
        'txtRu
        '
        Me.txtRu.BackColor = System.Drawing.Color.White
        Me.txtRu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRu.Location = New System.Drawing.Point(921, 521)
        Me.txtRu.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRu.Name = "txtRu"
        Me.txtRu.ReadOnly = True
        Me.txtRu.Size = New System.Drawing.Size(63, 21)
        Me.txtRu.TabIndex = 567
        Me.txtRu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRu.Visible = False
        '
        'pbxRu
        '
        Me.pbxRu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxRu.Image = CType(resources.GetObject("pbxRu.Image"), System.Drawing.Image)
        Me.pbxRu.Location = New System.Drawing.Point(819, 528)
        Me.pbxRu.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxRu.Name = "pbxRu"
        Me.pbxRu.Size = New System.Drawing.Size(101, 30)
        Me.pbxRu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxRu.TabIndex = 566
        Me.pbxRu.TabStop = False
        Me.pbxRu.Visible = False
        '
        'lblResisFu
        '
        Me.lblResisFu.BackColor = System.Drawing.Color.Red
        Me.lblResisFu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResisFu.ForeColor = System.Drawing.Color.White
        Me.lblResisFu.Location = New System.Drawing.Point(590, 525)
        Me.lblResisFu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblResisFu.Name = "lblResisFu"
        Me.lblResisFu.Size = New System.Drawing.Size(224, 36)
        Me.lblResisFu.TabIndex = 565
        Me.lblResisFu.Text = "Resistencia de diseño a la falla por fractura en el área neta: efectiva"
        Me.lblResisFu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResisFu.Visible = False
        '
        'lblcmRy
        '
        Me.lblcmRy.BackColor = System.Drawing.Color.White
        Me.lblcmRy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRy.Location = New System.Drawing.Point(393, 581)
        Me.lblcmRy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRy.Name = "lblcmRy"
        Me.lblcmRy.Size = New System.Drawing.Size(29, 21)
        Me.lblcmRy.TabIndex = 564
        Me.lblcmRy.Text = "Ton"
        Me.lblcmRy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRy.Visible = False
        '
        'txtRy
        '
        Me.txtRy.BackColor = System.Drawing.Color.White
        Me.txtRy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRy.Location = New System.Drawing.Point(329, 581)
        Me.txtRy.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRy.Name = "txtRy"
        Me.txtRy.ReadOnly = True
        Me.txtRy.Size = New System.Drawing.Size(63, 21)
        Me.txtRy.TabIndex = 563
        Me.txtRy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRy.Visible = False
        '
        'pbxRy
        '
        Me.pbxRy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxRy.Image = CType(resources.GetObject("pbxRy.Image"), System.Drawing.Image)
        Me.pbxRy.Location = New System.Drawing.Point(233, 586)
        Me.pbxRy.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxRy.Name = "pbxRy"
        Me.pbxRy.Size = New System.Drawing.Size(95, 31)
        Me.pbxRy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxRy.TabIndex = 562
        Me.pbxRy.TabStop = False
        Me.pbxRy.Visible = False
        '
        'frmIRAlmaSoldada
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1054, 662)
        Me.Controls.Add(Me.lblPrMaxima)
        Me.Controls.Add(Me.lblResitenciaFluencia)
        Me.Controls.Add(Me.lblAreaNetaEfectiva)
        Me.Controls.Add(Me.lblcmRtInt)
        Me.Controls.Add(Me.txtRtInt)
        Me.Controls.Add(Me.lblcmRuInt)
        Me.Controls.Add(Me.txtRuInt)
        Me.Controls.Add(Me.lblcmRyInt)
        Me.Controls.Add(Me.txtRyInt)
        Me.Controls.Add(Me.lblcmRu)
        Me.Controls.Add(Me.lblcmAe)
        Me.Controls.Add(Me.txtAe)
        Me.Controls.Add(Me.pbxAe)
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
        Me.Controls.Add(Me.lblU)
        Me.Controls.Add(Me.txtU)
        Me.Controls.Add(Me.lblU2MayorU1)
        Me.Controls.Add(Me.lblU1)
        Me.Controls.Add(Me.txtU1)
        Me.Controls.Add(Me.pbxU1)
        Me.Controls.Add(Me.lblLetreroU2)
        Me.Controls.Add(Me.lblU215w)
        Me.Controls.Add(Me.txtU215w)
        Me.Controls.Add(Me.pbx15w)
        Me.Controls.Add(Me.lblU22w)
        Me.Controls.Add(Me.txtU22w)
        Me.Controls.Add(Me.lblU2L2w)
        Me.Controls.Add(Me.pbx2wL)
        Me.Controls.Add(Me.txtU2L2w)
        Me.Controls.Add(Me.pbxL2w)
        Me.Controls.Add(Me.lblX)
        Me.Controls.Add(Me.lblLetreroL)
        Me.Controls.Add(Me.txtw)
        Me.Controls.Add(Me.lblcmw)
        Me.Controls.Add(Me.lblw)
        Me.Controls.Add(Me.lblLetreroW)
        Me.Controls.Add(Me.lblcmX)
        Me.Controls.Add(Me.txte)
        Me.Controls.Add(Me.lblcme)
        Me.Controls.Add(Me.lble)
        Me.Controls.Add(Me.txtX)
        Me.Controls.Add(Me.lblLetreroePlaca)
        Me.Controls.Add(Me.txtL)
        Me.Controls.Add(Me.lblcmL)
        Me.Controls.Add(Me.lblL)
        Me.Controls.Add(Me.pbxX)
        Me.Controls.Add(Me.lblcmta)
        Me.Controls.Add(Me.lblcmFuInt)
        Me.Controls.Add(Me.txtFuInt)
        Me.Controls.Add(Me.lblcmFyInt)
        Me.Controls.Add(Me.txtFyInt)
        Me.Controls.Add(Me.txtNombre)
        Me.Controls.Add(Me.txtd)
        Me.Controls.Add(Me.lblcmd)
        Me.Controls.Add(Me.lbld)
        Me.Controls.Add(Me.txttp)
        Me.Controls.Add(Me.lblcmtp)
        Me.Controls.Add(Me.lbltp)
        Me.Controls.Add(Me.txtbp)
        Me.Controls.Add(Me.lblcmbp)
        Me.Controls.Add(Me.lblbp)
        Me.Controls.Add(Me.lblAg)
        Me.Controls.Add(Me.lblcmFu)
        Me.Controls.Add(Me.txtFu)
        Me.Controls.Add(Me.lblFu)
        Me.Controls.Add(Me.lblcmFy)
        Me.Controls.Add(Me.txtFy)
        Me.Controls.Add(Me.lblFy)
        Me.Controls.Add(Me.lblcmAg)
        Me.Controls.Add(Me.txtAg)
        Me.Controls.Add(Me.txtta)
        Me.Controls.Add(Me.lblta)
        Me.Controls.Add(Me.lblLetreroDatos)
        Me.Controls.Add(Me.pbxImagen)
        Me.Name = "frmIRAlmaSoldada"
        Me.Text = "frmIRAlmaSoldadaNTC"
        CType(Me.pbxImagen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx2wL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxL2w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx15w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxU1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxRu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxRy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblcmta As System.Windows.Forms.Label
    Friend WithEvents lblcmFuInt As System.Windows.Forms.Label
    Friend WithEvents txtFuInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFyInt As System.Windows.Forms.Label
    Friend WithEvents txtFyInt As System.Windows.Forms.TextBox
    Friend WithEvents txtNombre As System.Windows.Forms.TextBox
    Friend WithEvents txtd As System.Windows.Forms.TextBox
    Friend WithEvents lblcmd As System.Windows.Forms.Label
    Friend WithEvents lbld As System.Windows.Forms.Label
    Friend WithEvents txttp As System.Windows.Forms.TextBox
    Friend WithEvents lblcmtp As System.Windows.Forms.Label
    Friend WithEvents lbltp As System.Windows.Forms.Label
    Friend WithEvents txtbp As System.Windows.Forms.TextBox
    Friend WithEvents lblcmbp As System.Windows.Forms.Label
    Friend WithEvents lblbp As System.Windows.Forms.Label
    Friend WithEvents lblAg As System.Windows.Forms.Label
    Friend WithEvents lblcmFu As System.Windows.Forms.Label
    Friend WithEvents txtFu As System.Windows.Forms.TextBox
    Friend WithEvents lblFu As System.Windows.Forms.Label
    Friend WithEvents lblcmFy As System.Windows.Forms.Label
    Friend WithEvents txtFy As System.Windows.Forms.TextBox
    Friend WithEvents lblFy As System.Windows.Forms.Label
    Friend WithEvents lblcmAg As System.Windows.Forms.Label
    Friend WithEvents txtAg As System.Windows.Forms.TextBox
    Friend WithEvents txtta As System.Windows.Forms.TextBox
    Friend WithEvents lblta As System.Windows.Forms.Label
    Friend WithEvents lblLetreroDatos As System.Windows.Forms.Label
    Friend WithEvents pbxImagen As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmX As System.Windows.Forms.Label
    Friend WithEvents txte As System.Windows.Forms.TextBox
    Friend WithEvents lblcme As System.Windows.Forms.Label
    Friend WithEvents lble As System.Windows.Forms.Label
    Friend WithEvents txtX As System.Windows.Forms.TextBox
    Friend WithEvents lblLetreroePlaca As System.Windows.Forms.Label
    Friend WithEvents txtL As System.Windows.Forms.TextBox
    Friend WithEvents lblcmL As System.Windows.Forms.Label
    Friend WithEvents lblL As System.Windows.Forms.Label
    Friend WithEvents pbxX As System.Windows.Forms.PictureBox
    Friend WithEvents txtw As System.Windows.Forms.TextBox
    Friend WithEvents lblcmw As System.Windows.Forms.Label
    Friend WithEvents lblw As System.Windows.Forms.Label
    Friend WithEvents lblLetreroW As System.Windows.Forms.Label
    Friend WithEvents lblLetreroL As System.Windows.Forms.Label
    Friend WithEvents lblX As System.Windows.Forms.Label
    Friend WithEvents lblU22w As System.Windows.Forms.Label
    Friend WithEvents txtU22w As System.Windows.Forms.TextBox
    Friend WithEvents lblU2L2w As System.Windows.Forms.Label
    Friend WithEvents pbx2wL As System.Windows.Forms.PictureBox
    Friend WithEvents txtU2L2w As System.Windows.Forms.TextBox
    Friend WithEvents pbxL2w As System.Windows.Forms.PictureBox
    Friend WithEvents lblU215w As System.Windows.Forms.Label
    Friend WithEvents txtU215w As System.Windows.Forms.TextBox
    Friend WithEvents pbx15w As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetreroU2 As System.Windows.Forms.Label
    Friend WithEvents lblU1 As System.Windows.Forms.Label
    Friend WithEvents txtU1 As System.Windows.Forms.TextBox
    Friend WithEvents pbxU1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblU As System.Windows.Forms.Label
    Friend WithEvents txtU As System.Windows.Forms.TextBox
    Friend WithEvents lblU2MayorU1 As System.Windows.Forms.Label
    Friend WithEvents lblPrMaxima As System.Windows.Forms.Label
    Friend WithEvents lblResitenciaFluencia As System.Windows.Forms.Label
    Friend WithEvents lblAreaNetaEfectiva As System.Windows.Forms.Label
    Friend WithEvents lblcmRtInt As System.Windows.Forms.Label
    Friend WithEvents txtRtInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmRuInt As System.Windows.Forms.Label
    Friend WithEvents txtRuInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmRyInt As System.Windows.Forms.Label
    Friend WithEvents txtRyInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmRu As System.Windows.Forms.Label
    Friend WithEvents lblcmAe As System.Windows.Forms.Label
    Friend WithEvents txtAe As System.Windows.Forms.TextBox
    Friend WithEvents pbxAe As System.Windows.Forms.PictureBox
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
End Class

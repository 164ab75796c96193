<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCompresionLINTC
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCompresionLINTC))
        Me.lblcmrz = New System.Windows.Forms.Label()
        Me.txtrz = New System.Windows.Forms.TextBox()
        Me.lblrz = New System.Windows.Forms.Label()
        Me.lblcmrx = New System.Windows.Forms.Label()
        Me.txtrx = New System.Windows.Forms.TextBox()
        Me.lblrx = New System.Windows.Forms.Label()
        Me.lblLetreroInicial = New System.Windows.Forms.Label()
        Me.lblKlz = New System.Windows.Forms.Label()
        Me.lblKLx = New System.Windows.Forms.Label()
        Me.txtKlz = New System.Windows.Forms.TextBox()
        Me.txtKlx = New System.Windows.Forms.TextBox()
        Me.txtKz = New System.Windows.Forms.TextBox()
        Me.lblKz = New System.Windows.Forms.Label()
        Me.txtKx = New System.Windows.Forms.TextBox()
        Me.lblKx = New System.Windows.Forms.Label()
        Me.txtLz = New System.Windows.Forms.TextBox()
        Me.lblcmLz = New System.Windows.Forms.Label()
        Me.lblLz = New System.Windows.Forms.Label()
        Me.txtLx = New System.Windows.Forms.TextBox()
        Me.lblcmLx = New System.Windows.Forms.Label()
        Me.lblLx = New System.Windows.Forms.Label()
        Me.txtN = New System.Windows.Forms.TextBox()
        Me.lblN = New System.Windows.Forms.Label()
        Me.pbxFex = New System.Windows.Forms.PictureBox()
        Me.lblcmFeInt = New System.Windows.Forms.Label()
        Me.txtFeInt = New System.Windows.Forms.TextBox()
        Me.lblcmFe = New System.Windows.Forms.Label()
        Me.txtFe = New System.Windows.Forms.TextBox()
        Me.pbxFe = New System.Windows.Forms.PictureBox()
        Me.pbxFey = New System.Windows.Forms.PictureBox()
        Me.pbxFez = New System.Windows.Forms.PictureBox()
        Me.txtXx = New System.Windows.Forms.TextBox()
        Me.pbxXx = New System.Windows.Forms.PictureBox()
        Me.lblEsfuerzoMenorX = New System.Windows.Forms.Label()
        Me.lblFnCompresion = New System.Windows.Forms.Label()
        Me.lblcmPnInt = New System.Windows.Forms.Label()
        Me.txtPnInt = New System.Windows.Forms.TextBox()
        Me.lblcmPn = New System.Windows.Forms.Label()
        Me.txtPn = New System.Windows.Forms.TextBox()
        Me.pbxPn = New System.Windows.Forms.PictureBox()
        Me.txt56 = New System.Windows.Forms.TextBox()
        Me.pbx56 = New System.Windows.Forms.PictureBox()
        Me.lblPandeoLocal = New System.Windows.Forms.Label()
        Me.lblLetrerobt = New System.Windows.Forms.Label()
        Me.txtbt = New System.Windows.Forms.TextBox()
        Me.txtLamdaa = New System.Windows.Forms.TextBox()
        Me.pbxLamdaa = New System.Windows.Forms.PictureBox()
        Me.lblLetreroLamdaP = New System.Windows.Forms.Label()
        Me.lblcmrob = New System.Windows.Forms.Label()
        Me.txtrob = New System.Windows.Forms.TextBox()
        Me.lblLetreroRoPatin = New System.Windows.Forms.Label()
        Me.pbxbeb = New System.Windows.Forms.PictureBox()
        Me.lblcmbeb = New System.Windows.Forms.Label()
        Me.txtbeb = New System.Windows.Forms.TextBox()
        Me.pbxrob = New System.Windows.Forms.PictureBox()
        Me.txtropatin = New System.Windows.Forms.TextBox()
        Me.pbxropatin = New System.Windows.Forms.PictureBox()
        Me.lblLetrero673MenorB = New System.Windows.Forms.Label()
        Me.pbx673 = New System.Windows.Forms.PictureBox()
        Me.lblcmAe = New System.Windows.Forms.Label()
        Me.txtAe = New System.Windows.Forms.TextBox()
        Me.pbxAe = New System.Windows.Forms.PictureBox()
        Me.lblCalculaAe = New System.Windows.Forms.Label()
        Me.pbxRc = New System.Windows.Forms.PictureBox()
        Me.lblResistenciaMaxima = New System.Windows.Forms.Label()
        Me.lblcmRcInt = New System.Windows.Forms.Label()
        Me.txtRcInt = New System.Windows.Forms.TextBox()
        Me.lblcmRc = New System.Windows.Forms.Label()
        Me.txtRc = New System.Windows.Forms.TextBox()
        Me.pbxRcAe = New System.Windows.Forms.PictureBox()
        Me.pbxRcAg = New System.Windows.Forms.PictureBox()
        Me.lblCalculaQs = New System.Windows.Forms.Label()
        Me.btnAdelante = New System.Windows.Forms.Button()
        Me.lblLetreroPandeoFlexion = New System.Windows.Forms.Label()
        Me.lblLetreroN = New System.Windows.Forms.Label()
        Me.grbPropiedades = New System.Windows.Forms.GroupBox()
        Me.lblrx2 = New System.Windows.Forms.Label()
        Me.lblrx3 = New System.Windows.Forms.Label()
        Me.lblNombre = New System.Windows.Forms.Label()
        Me.lblrx1 = New System.Windows.Forms.Label()
        Me.lblArea2 = New System.Windows.Forms.Label()
        Me.lbltp2 = New System.Windows.Forms.Label()
        Me.lblArea = New System.Windows.Forms.Label()
        Me.lblArea1 = New System.Windows.Forms.Label()
        Me.lblb1 = New System.Windows.Forms.Label()
        Me.lblb = New System.Windows.Forms.Label()
        Me.lblb2 = New System.Windows.Forms.Label()
        Me.lbltp1 = New System.Windows.Forms.Label()
        Me.lbltp = New System.Windows.Forms.Label()
        CType(Me.pbxFex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFez, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxXx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxPn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLamdaa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxbeb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxrob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxropatin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbx673, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxRc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxRcAe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxRcAg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbPropiedades.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblcmrz
        '
        Me.lblcmrz.BackColor = System.Drawing.Color.White
        Me.lblcmrz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmrz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmrz.Location = New System.Drawing.Point(921, 38)
        Me.lblcmrz.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmrz.Name = "lblcmrz"
        Me.lblcmrz.Size = New System.Drawing.Size(28, 21)
        Me.lblcmrz.TabIndex = 672
        Me.lblcmrz.Text = "cm"
        Me.lblcmrz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtrz
        '
        Me.txtrz.BackColor = System.Drawing.Color.White
        Me.txtrz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrz.Location = New System.Drawing.Point(880, 38)
        Me.txtrz.Margin = New System.Windows.Forms.Padding(2)
        Me.txtrz.Name = "txtrz"
        Me.txtrz.ReadOnly = True
        Me.txtrz.Size = New System.Drawing.Size(40, 21)
        Me.txtrz.TabIndex = 671
        Me.txtrz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblrz
        '
        Me.lblrz.BackColor = System.Drawing.Color.White
        Me.lblrz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrz.Location = New System.Drawing.Point(838, 38)
        Me.lblrz.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblrz.Name = "lblrz"
        Me.lblrz.Size = New System.Drawing.Size(40, 21)
        Me.lblrz.TabIndex = 670
        Me.lblrz.Text = "rz ="
        Me.lblrz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmrx
        '
        Me.lblcmrx.BackColor = System.Drawing.Color.White
        Me.lblcmrx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmrx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmrx.Location = New System.Drawing.Point(921, 8)
        Me.lblcmrx.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmrx.Name = "lblcmrx"
        Me.lblcmrx.Size = New System.Drawing.Size(28, 21)
        Me.lblcmrx.TabIndex = 669
        Me.lblcmrx.Text = "cm"
        Me.lblcmrx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtrx
        '
        Me.txtrx.BackColor = System.Drawing.Color.White
        Me.txtrx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrx.Location = New System.Drawing.Point(880, 8)
        Me.txtrx.Margin = New System.Windows.Forms.Padding(2)
        Me.txtrx.Name = "txtrx"
        Me.txtrx.ReadOnly = True
        Me.txtrx.Size = New System.Drawing.Size(40, 21)
        Me.txtrx.TabIndex = 668
        Me.txtrx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblrx
        '
        Me.lblrx.BackColor = System.Drawing.Color.White
        Me.lblrx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrx.Location = New System.Drawing.Point(838, 8)
        Me.lblrx.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblrx.Name = "lblrx"
        Me.lblrx.Size = New System.Drawing.Size(40, 21)
        Me.lblrx.TabIndex = 667
        Me.lblrx.Text = "rx ="
        Me.lblrx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLetreroInicial
        '
        Me.lblLetreroInicial.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetreroInicial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroInicial.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroInicial.ForeColor = System.Drawing.Color.White
        Me.lblLetreroInicial.Location = New System.Drawing.Point(7, 7)
        Me.lblLetreroInicial.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroInicial.Name = "lblLetreroInicial"
        Me.lblLetreroInicial.Size = New System.Drawing.Size(624, 52)
        Me.lblLetreroInicial.TabIndex = 666
        Me.lblLetreroInicial.Text = resources.GetString("lblLetreroInicial.Text")
        Me.lblLetreroInicial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKlz
        '
        Me.lblKlz.BackColor = System.Drawing.Color.White
        Me.lblKlz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKlz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKlz.Location = New System.Drawing.Point(960, 39)
        Me.lblKlz.Name = "lblKlz"
        Me.lblKlz.Size = New System.Drawing.Size(70, 21)
        Me.lblKlz.TabIndex = 665
        Me.lblKlz.Text = "KzLz / rz ="
        Me.lblKlz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKLx
        '
        Me.lblKLx.BackColor = System.Drawing.Color.White
        Me.lblKLx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKLx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKLx.Location = New System.Drawing.Point(960, 8)
        Me.lblKLx.Name = "lblKLx"
        Me.lblKLx.Size = New System.Drawing.Size(70, 21)
        Me.lblKLx.TabIndex = 664
        Me.lblKLx.Text = "KxLx / rx ="
        Me.lblKLx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKlz
        '
        Me.txtKlz.BackColor = System.Drawing.Color.White
        Me.txtKlz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKlz.Enabled = False
        Me.txtKlz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKlz.Location = New System.Drawing.Point(1031, 39)
        Me.txtKlz.Margin = New System.Windows.Forms.Padding(2)
        Me.txtKlz.Name = "txtKlz"
        Me.txtKlz.ReadOnly = True
        Me.txtKlz.Size = New System.Drawing.Size(44, 21)
        Me.txtKlz.TabIndex = 663
        Me.txtKlz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKlx
        '
        Me.txtKlx.BackColor = System.Drawing.Color.White
        Me.txtKlx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKlx.Enabled = False
        Me.txtKlx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKlx.Location = New System.Drawing.Point(1031, 8)
        Me.txtKlx.Margin = New System.Windows.Forms.Padding(2)
        Me.txtKlx.Name = "txtKlx"
        Me.txtKlx.ReadOnly = True
        Me.txtKlx.Size = New System.Drawing.Size(44, 21)
        Me.txtKlx.TabIndex = 662
        Me.txtKlx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKz
        '
        Me.txtKz.BackColor = System.Drawing.Color.White
        Me.txtKz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKz.Location = New System.Drawing.Point(798, 39)
        Me.txtKz.Margin = New System.Windows.Forms.Padding(2)
        Me.txtKz.Name = "txtKz"
        Me.txtKz.Size = New System.Drawing.Size(29, 21)
        Me.txtKz.TabIndex = 661
        Me.txtKz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKz
        '
        Me.lblKz.BackColor = System.Drawing.Color.White
        Me.lblKz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKz.Location = New System.Drawing.Point(762, 39)
        Me.lblKz.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblKz.Name = "lblKz"
        Me.lblKz.Size = New System.Drawing.Size(35, 21)
        Me.lblKz.TabIndex = 660
        Me.lblKz.Text = "Kz ="
        Me.lblKz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKx
        '
        Me.txtKx.BackColor = System.Drawing.Color.White
        Me.txtKx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKx.Location = New System.Drawing.Point(798, 8)
        Me.txtKx.Margin = New System.Windows.Forms.Padding(2)
        Me.txtKx.Name = "txtKx"
        Me.txtKx.Size = New System.Drawing.Size(29, 21)
        Me.txtKx.TabIndex = 659
        Me.txtKx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKx
        '
        Me.lblKx.BackColor = System.Drawing.Color.White
        Me.lblKx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKx.Location = New System.Drawing.Point(762, 8)
        Me.lblKx.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblKx.Name = "lblKx"
        Me.lblKx.Size = New System.Drawing.Size(35, 21)
        Me.lblKx.TabIndex = 658
        Me.lblKx.Text = "Kx ="
        Me.lblKx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtLz
        '
        Me.txtLz.BackColor = System.Drawing.Color.White
        Me.txtLz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLz.Location = New System.Drawing.Point(676, 39)
        Me.txtLz.Margin = New System.Windows.Forms.Padding(2)
        Me.txtLz.Name = "txtLz"
        Me.txtLz.ReadOnly = True
        Me.txtLz.Size = New System.Drawing.Size(44, 21)
        Me.txtLz.TabIndex = 657
        Me.txtLz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmLz
        '
        Me.lblcmLz.BackColor = System.Drawing.Color.White
        Me.lblcmLz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmLz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmLz.Location = New System.Drawing.Point(722, 39)
        Me.lblcmLz.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmLz.Name = "lblcmLz"
        Me.lblcmLz.Size = New System.Drawing.Size(30, 21)
        Me.lblcmLz.TabIndex = 656
        Me.lblcmLz.Text = "cm"
        Me.lblcmLz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLz
        '
        Me.lblLz.BackColor = System.Drawing.Color.White
        Me.lblLz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLz.Location = New System.Drawing.Point(640, 39)
        Me.lblLz.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLz.Name = "lblLz"
        Me.lblLz.Size = New System.Drawing.Size(35, 21)
        Me.lblLz.TabIndex = 655
        Me.lblLz.Text = "Lz ="
        Me.lblLz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtLx
        '
        Me.txtLx.BackColor = System.Drawing.Color.White
        Me.txtLx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLx.Location = New System.Drawing.Point(676, 8)
        Me.txtLx.Margin = New System.Windows.Forms.Padding(2)
        Me.txtLx.Name = "txtLx"
        Me.txtLx.ReadOnly = True
        Me.txtLx.Size = New System.Drawing.Size(44, 21)
        Me.txtLx.TabIndex = 654
        Me.txtLx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmLx
        '
        Me.lblcmLx.BackColor = System.Drawing.Color.White
        Me.lblcmLx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmLx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmLx.Location = New System.Drawing.Point(722, 8)
        Me.lblcmLx.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmLx.Name = "lblcmLx"
        Me.lblcmLx.Size = New System.Drawing.Size(30, 21)
        Me.lblcmLx.TabIndex = 653
        Me.lblcmLx.Text = "cm"
        Me.lblcmLx.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblLx
        '
        Me.lblLx.BackColor = System.Drawing.Color.White
        Me.lblLx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLx.Location = New System.Drawing.Point(640, 8)
        Me.lblLx.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLx.Name = "lblLx"
        Me.lblLx.Size = New System.Drawing.Size(35, 21)
        Me.lblLx.TabIndex = 652
        Me.lblLx.Text = "Lx ="
        Me.lblLx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtN
        '
        Me.txtN.BackColor = System.Drawing.Color.White
        Me.txtN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtN.Location = New System.Drawing.Point(333, 262)
        Me.txtN.Margin = New System.Windows.Forms.Padding(2)
        Me.txtN.Name = "txtN"
        Me.txtN.ReadOnly = True
        Me.txtN.Size = New System.Drawing.Size(40, 21)
        Me.txtN.TabIndex = 685
        Me.txtN.Text = "1.4"
        Me.txtN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtN.Visible = False
        '
        'lblN
        '
        Me.lblN.BackColor = System.Drawing.Color.White
        Me.lblN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN.Location = New System.Drawing.Point(291, 262)
        Me.lblN.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblN.Name = "lblN"
        Me.lblN.Size = New System.Drawing.Size(40, 21)
        Me.lblN.TabIndex = 684
        Me.lblN.Text = "n ="
        Me.lblN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblN.Visible = False
        '
        'pbxFex
        '
        Me.pbxFex.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFex.Image = CType(resources.GetObject("pbxFex.Image"), System.Drawing.Image)
        Me.pbxFex.Location = New System.Drawing.Point(7, 409)
        Me.pbxFex.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxFex.Name = "pbxFex"
        Me.pbxFex.Size = New System.Drawing.Size(10, 10)
        Me.pbxFex.TabIndex = 690
        Me.pbxFex.TabStop = False
        Me.pbxFex.Visible = False
        '
        'lblcmFeInt
        '
        Me.lblcmFeInt.BackColor = System.Drawing.Color.White
        Me.lblcmFeInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFeInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmFeInt.Location = New System.Drawing.Point(443, 192)
        Me.lblcmFeInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFeInt.Name = "lblcmFeInt"
        Me.lblcmFeInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFeInt.TabIndex = 689
        Me.lblcmFeInt.Text = "MPa"
        Me.lblcmFeInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFeInt.Visible = False
        '
        'txtFeInt
        '
        Me.txtFeInt.BackColor = System.Drawing.Color.White
        Me.txtFeInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFeInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFeInt.Location = New System.Drawing.Point(389, 192)
        Me.txtFeInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFeInt.Name = "txtFeInt"
        Me.txtFeInt.ReadOnly = True
        Me.txtFeInt.Size = New System.Drawing.Size(52, 21)
        Me.txtFeInt.TabIndex = 688
        Me.txtFeInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFeInt.Visible = False
        '
        'lblcmFe
        '
        Me.lblcmFe.BackColor = System.Drawing.Color.White
        Me.lblcmFe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmFe.Location = New System.Drawing.Point(443, 169)
        Me.lblcmFe.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFe.Name = "lblcmFe"
        Me.lblcmFe.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFe.TabIndex = 687
        Me.lblcmFe.Text = "kg/cm2"
        Me.lblcmFe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmFe.Visible = False
        '
        'txtFe
        '
        Me.txtFe.BackColor = System.Drawing.Color.White
        Me.txtFe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFe.Location = New System.Drawing.Point(389, 169)
        Me.txtFe.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFe.Name = "txtFe"
        Me.txtFe.ReadOnly = True
        Me.txtFe.Size = New System.Drawing.Size(52, 21)
        Me.txtFe.TabIndex = 686
        Me.txtFe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFe.Visible = False
        '
        'pbxFe
        '
        Me.pbxFe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFe.Image = CType(resources.GetObject("pbxFe.Image"), System.Drawing.Image)
        Me.pbxFe.Location = New System.Drawing.Point(278, 150)
        Me.pbxFe.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxFe.Name = "pbxFe"
        Me.pbxFe.Size = New System.Drawing.Size(107, 87)
        Me.pbxFe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxFe.TabIndex = 691
        Me.pbxFe.TabStop = False
        Me.pbxFe.Visible = False
        '
        'pbxFey
        '
        Me.pbxFey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFey.Image = CType(resources.GetObject("pbxFey.Image"), System.Drawing.Image)
        Me.pbxFey.Location = New System.Drawing.Point(7, 423)
        Me.pbxFey.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxFey.Name = "pbxFey"
        Me.pbxFey.Size = New System.Drawing.Size(10, 10)
        Me.pbxFey.TabIndex = 692
        Me.pbxFey.TabStop = False
        Me.pbxFey.Visible = False
        '
        'pbxFez
        '
        Me.pbxFez.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxFez.Image = CType(resources.GetObject("pbxFez.Image"), System.Drawing.Image)
        Me.pbxFez.Location = New System.Drawing.Point(7, 442)
        Me.pbxFez.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxFez.Name = "pbxFez"
        Me.pbxFez.Size = New System.Drawing.Size(10, 10)
        Me.pbxFez.TabIndex = 693
        Me.pbxFez.TabStop = False
        Me.pbxFez.Visible = False
        '
        'txtXx
        '
        Me.txtXx.BackColor = System.Drawing.Color.White
        Me.txtXx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtXx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXx.Location = New System.Drawing.Point(417, 343)
        Me.txtXx.Margin = New System.Windows.Forms.Padding(2)
        Me.txtXx.Name = "txtXx"
        Me.txtXx.ReadOnly = True
        Me.txtXx.Size = New System.Drawing.Size(40, 21)
        Me.txtXx.TabIndex = 695
        Me.txtXx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtXx.Visible = False
        '
        'pbxXx
        '
        Me.pbxXx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxXx.Image = CType(resources.GetObject("pbxXx.Image"), System.Drawing.Image)
        Me.pbxXx.Location = New System.Drawing.Point(278, 316)
        Me.pbxXx.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxXx.Name = "pbxXx"
        Me.pbxXx.Size = New System.Drawing.Size(137, 68)
        Me.pbxXx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxXx.TabIndex = 694
        Me.pbxXx.TabStop = False
        Me.pbxXx.Visible = False
        '
        'lblEsfuerzoMenorX
        '
        Me.lblEsfuerzoMenorX.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblEsfuerzoMenorX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEsfuerzoMenorX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEsfuerzoMenorX.ForeColor = System.Drawing.Color.White
        Me.lblEsfuerzoMenorX.Location = New System.Drawing.Point(30, 334)
        Me.lblEsfuerzoMenorX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblEsfuerzoMenorX.Name = "lblEsfuerzoMenorX"
        Me.lblEsfuerzoMenorX.Size = New System.Drawing.Size(226, 36)
        Me.lblEsfuerzoMenorX.TabIndex = 696
        Me.lblEsfuerzoMenorX.Text = "Se calcula es factor de pandeo  X"
        Me.lblEsfuerzoMenorX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEsfuerzoMenorX.Visible = False
        '
        'lblFnCompresion
        '
        Me.lblFnCompresion.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFnCompresion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFnCompresion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFnCompresion.ForeColor = System.Drawing.Color.White
        Me.lblFnCompresion.Location = New System.Drawing.Point(83, 420)
        Me.lblFnCompresion.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFnCompresion.Name = "lblFnCompresion"
        Me.lblFnCompresion.Size = New System.Drawing.Size(149, 34)
        Me.lblFnCompresion.TabIndex = 702
        Me.lblFnCompresion.Text = "Resistencia nominal al Pandeo por Flexión"
        Me.lblFnCompresion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFnCompresion.Visible = False
        '
        'lblcmPnInt
        '
        Me.lblcmPnInt.BackColor = System.Drawing.Color.White
        Me.lblcmPnInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPnInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmPnInt.Location = New System.Drawing.Point(406, 442)
        Me.lblcmPnInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmPnInt.Name = "lblcmPnInt"
        Me.lblcmPnInt.Size = New System.Drawing.Size(30, 21)
        Me.lblcmPnInt.TabIndex = 701
        Me.lblcmPnInt.Text = "kN"
        Me.lblcmPnInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmPnInt.Visible = False
        '
        'txtPnInt
        '
        Me.txtPnInt.BackColor = System.Drawing.Color.White
        Me.txtPnInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPnInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPnInt.Location = New System.Drawing.Point(334, 442)
        Me.txtPnInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPnInt.Name = "txtPnInt"
        Me.txtPnInt.ReadOnly = True
        Me.txtPnInt.Size = New System.Drawing.Size(71, 21)
        Me.txtPnInt.TabIndex = 700
        Me.txtPnInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPnInt.Visible = False
        '
        'lblcmPn
        '
        Me.lblcmPn.BackColor = System.Drawing.Color.White
        Me.lblcmPn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmPn.Location = New System.Drawing.Point(406, 420)
        Me.lblcmPn.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmPn.Name = "lblcmPn"
        Me.lblcmPn.Size = New System.Drawing.Size(30, 21)
        Me.lblcmPn.TabIndex = 699
        Me.lblcmPn.Text = "Ton"
        Me.lblcmPn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmPn.Visible = False
        '
        'txtPn
        '
        Me.txtPn.BackColor = System.Drawing.Color.White
        Me.txtPn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPn.Location = New System.Drawing.Point(334, 420)
        Me.txtPn.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPn.Name = "txtPn"
        Me.txtPn.ReadOnly = True
        Me.txtPn.Size = New System.Drawing.Size(71, 21)
        Me.txtPn.TabIndex = 698
        Me.txtPn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPn.Visible = False
        '
        'pbxPn
        '
        Me.pbxPn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxPn.Image = CType(resources.GetObject("pbxPn.Image"), System.Drawing.Image)
        Me.pbxPn.Location = New System.Drawing.Point(261, 426)
        Me.pbxPn.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxPn.Name = "pbxPn"
        Me.pbxPn.Size = New System.Drawing.Size(70, 30)
        Me.pbxPn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxPn.TabIndex = 697
        Me.pbxPn.TabStop = False
        Me.pbxPn.Visible = False
        '
        'txt56
        '
        Me.txt56.BackColor = System.Drawing.Color.White
        Me.txt56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt56.Location = New System.Drawing.Point(880, 179)
        Me.txt56.Name = "txt56"
        Me.txt56.ReadOnly = True
        Me.txt56.Size = New System.Drawing.Size(45, 20)
        Me.txt56.TabIndex = 704
        Me.txt56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt56.Visible = False
        '
        'pbx56
        '
        Me.pbx56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbx56.Image = CType(resources.GetObject("pbx56.Image"), System.Drawing.Image)
        Me.pbx56.Location = New System.Drawing.Point(810, 163)
        Me.pbx56.Name = "pbx56"
        Me.pbx56.Size = New System.Drawing.Size(69, 56)
        Me.pbx56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbx56.TabIndex = 703
        Me.pbx56.TabStop = False
        Me.pbx56.Visible = False
        '
        'lblPandeoLocal
        '
        Me.lblPandeoLocal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPandeoLocal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPandeoLocal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPandeoLocal.ForeColor = System.Drawing.Color.White
        Me.lblPandeoLocal.Location = New System.Drawing.Point(608, 93)
        Me.lblPandeoLocal.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPandeoLocal.Name = "lblPandeoLocal"
        Me.lblPandeoLocal.Size = New System.Drawing.Size(467, 53)
        Me.lblPandeoLocal.TabIndex = 705
        Me.lblPandeoLocal.Text = "Para ver si existe Pandeo Local se revisan las relaciones ancho espesor de los el" & _
    "ementos de la sección transversal viendo si alguno excede los límites"
        Me.lblPandeoLocal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPandeoLocal.Visible = False
        '
        'lblLetrerobt
        '
        Me.lblLetrerobt.BackColor = System.Drawing.Color.White
        Me.lblLetrerobt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetrerobt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetrerobt.ForeColor = System.Drawing.Color.Black
        Me.lblLetrerobt.Location = New System.Drawing.Point(709, 179)
        Me.lblLetrerobt.Name = "lblLetrerobt"
        Me.lblLetrerobt.Size = New System.Drawing.Size(46, 21)
        Me.lblLetrerobt.TabIndex = 706
        Me.lblLetrerobt.Text = "b / t  ="
        Me.lblLetrerobt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetrerobt.Visible = False
        '
        'txtbt
        '
        Me.txtbt.BackColor = System.Drawing.Color.White
        Me.txtbt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbt.Location = New System.Drawing.Point(757, 179)
        Me.txtbt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtbt.Name = "txtbt"
        Me.txtbt.ReadOnly = True
        Me.txtbt.Size = New System.Drawing.Size(40, 21)
        Me.txtbt.TabIndex = 708
        Me.txtbt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtbt.Visible = False
        '
        'txtLamdaa
        '
        Me.txtLamdaa.BackColor = System.Drawing.Color.White
        Me.txtLamdaa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLamdaa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLamdaa.Location = New System.Drawing.Point(950, 306)
        Me.txtLamdaa.Margin = New System.Windows.Forms.Padding(2)
        Me.txtLamdaa.Name = "txtLamdaa"
        Me.txtLamdaa.ReadOnly = True
        Me.txtLamdaa.Size = New System.Drawing.Size(52, 21)
        Me.txtLamdaa.TabIndex = 711
        Me.txtLamdaa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLamdaa.Visible = False
        '
        'pbxLamdaa
        '
        Me.pbxLamdaa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLamdaa.Image = CType(resources.GetObject("pbxLamdaa.Image"), System.Drawing.Image)
        Me.pbxLamdaa.Location = New System.Drawing.Point(805, 291)
        Me.pbxLamdaa.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxLamdaa.Name = "pbxLamdaa"
        Me.pbxLamdaa.Size = New System.Drawing.Size(142, 52)
        Me.pbxLamdaa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLamdaa.TabIndex = 710
        Me.pbxLamdaa.TabStop = False
        Me.pbxLamdaa.Visible = False
        '
        'lblLetreroLamdaP
        '
        Me.lblLetreroLamdaP.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetreroLamdaP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroLamdaP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroLamdaP.ForeColor = System.Drawing.Color.White
        Me.lblLetreroLamdaP.Location = New System.Drawing.Point(620, 298)
        Me.lblLetreroLamdaP.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroLamdaP.Name = "lblLetreroLamdaP"
        Me.lblLetreroLamdaP.Size = New System.Drawing.Size(168, 38)
        Me.lblLetreroLamdaP.TabIndex = 709
        Me.lblLetreroLamdaP.Text = "Se calcula el factor de pandeo local Lamda"
        Me.lblLetreroLamdaP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroLamdaP.Visible = False
        '
        'lblcmrob
        '
        Me.lblcmrob.BackColor = System.Drawing.Color.White
        Me.lblcmrob.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmrob.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmrob.Location = New System.Drawing.Point(1012, 442)
        Me.lblcmrob.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmrob.Name = "lblcmrob"
        Me.lblcmrob.Size = New System.Drawing.Size(28, 21)
        Me.lblcmrob.TabIndex = 722
        Me.lblcmrob.Text = "cm"
        Me.lblcmrob.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmrob.Visible = False
        '
        'txtrob
        '
        Me.txtrob.BackColor = System.Drawing.Color.White
        Me.txtrob.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrob.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrob.Location = New System.Drawing.Point(970, 442)
        Me.txtrob.Margin = New System.Windows.Forms.Padding(2)
        Me.txtrob.Name = "txtrob"
        Me.txtrob.ReadOnly = True
        Me.txtrob.Size = New System.Drawing.Size(40, 21)
        Me.txtrob.TabIndex = 721
        Me.txtrob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtrob.Visible = False
        '
        'lblLetreroRoPatin
        '
        Me.lblLetreroRoPatin.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetreroRoPatin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroRoPatin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroRoPatin.ForeColor = System.Drawing.Color.White
        Me.lblLetreroRoPatin.Location = New System.Drawing.Point(559, 432)
        Me.lblLetreroRoPatin.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroRoPatin.Name = "lblLetreroRoPatin"
        Me.lblLetreroRoPatin.Size = New System.Drawing.Size(144, 43)
        Me.lblLetreroRoPatin.TabIndex = 720
        Me.lblLetreroRoPatin.Text = "Factor de reducción del ancho  efectivo"
        Me.lblLetreroRoPatin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroRoPatin.Visible = False
        '
        'pbxbeb
        '
        Me.pbxbeb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxbeb.Image = CType(resources.GetObject("pbxbeb.Image"), System.Drawing.Image)
        Me.pbxbeb.Location = New System.Drawing.Point(941, 379)
        Me.pbxbeb.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxbeb.Name = "pbxbeb"
        Me.pbxbeb.Size = New System.Drawing.Size(49, 29)
        Me.pbxbeb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxbeb.TabIndex = 719
        Me.pbxbeb.TabStop = False
        Me.pbxbeb.Visible = False
        '
        'lblcmbeb
        '
        Me.lblcmbeb.BackColor = System.Drawing.Color.White
        Me.lblcmbeb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmbeb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmbeb.Location = New System.Drawing.Point(1034, 384)
        Me.lblcmbeb.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmbeb.Name = "lblcmbeb"
        Me.lblcmbeb.Size = New System.Drawing.Size(28, 21)
        Me.lblcmbeb.TabIndex = 718
        Me.lblcmbeb.Text = "cm"
        Me.lblcmbeb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmbeb.Visible = False
        '
        'txtbeb
        '
        Me.txtbeb.BackColor = System.Drawing.Color.White
        Me.txtbeb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbeb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbeb.Location = New System.Drawing.Point(992, 384)
        Me.txtbeb.Margin = New System.Windows.Forms.Padding(2)
        Me.txtbeb.Name = "txtbeb"
        Me.txtbeb.ReadOnly = True
        Me.txtbeb.Size = New System.Drawing.Size(40, 21)
        Me.txtbeb.TabIndex = 717
        Me.txtbeb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtbeb.Visible = False
        '
        'pbxrob
        '
        Me.pbxrob.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxrob.Image = CType(resources.GetObject("pbxrob.Image"), System.Drawing.Image)
        Me.pbxrob.Location = New System.Drawing.Point(911, 438)
        Me.pbxrob.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxrob.Name = "pbxrob"
        Me.pbxrob.Size = New System.Drawing.Size(56, 29)
        Me.pbxrob.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxrob.TabIndex = 716
        Me.pbxrob.TabStop = False
        Me.pbxrob.Visible = False
        '
        'txtropatin
        '
        Me.txtropatin.BackColor = System.Drawing.Color.White
        Me.txtropatin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtropatin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtropatin.Location = New System.Drawing.Point(856, 443)
        Me.txtropatin.Margin = New System.Windows.Forms.Padding(2)
        Me.txtropatin.Name = "txtropatin"
        Me.txtropatin.ReadOnly = True
        Me.txtropatin.Size = New System.Drawing.Size(44, 21)
        Me.txtropatin.TabIndex = 715
        Me.txtropatin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtropatin.Visible = False
        '
        'pbxropatin
        '
        Me.pbxropatin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxropatin.Image = CType(resources.GetObject("pbxropatin.Image"), System.Drawing.Image)
        Me.pbxropatin.Location = New System.Drawing.Point(711, 439)
        Me.pbxropatin.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxropatin.Name = "pbxropatin"
        Me.pbxropatin.Size = New System.Drawing.Size(141, 29)
        Me.pbxropatin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxropatin.TabIndex = 714
        Me.pbxropatin.TabStop = False
        Me.pbxropatin.Visible = False
        '
        'lblLetrero673MenorB
        '
        Me.lblLetrero673MenorB.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetrero673MenorB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetrero673MenorB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetrero673MenorB.ForeColor = System.Drawing.Color.White
        Me.lblLetrero673MenorB.Location = New System.Drawing.Point(504, 371)
        Me.lblLetrero673MenorB.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetrero673MenorB.Name = "lblLetrero673MenorB"
        Me.lblLetrero673MenorB.Size = New System.Drawing.Size(319, 43)
        Me.lblLetrero673MenorB.TabIndex = 713
        Me.lblLetrero673MenorB.Text = "Como Lamda es menor que 0.673 el ancho efectivo es igual al ancho del ala y no ha" & _
    "y Pandeo Local"
        Me.lblLetrero673MenorB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetrero673MenorB.Visible = False
        '
        'pbx673
        '
        Me.pbx673.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbx673.Image = CType(resources.GetObject("pbx673.Image"), System.Drawing.Image)
        Me.pbx673.Location = New System.Drawing.Point(835, 379)
        Me.pbx673.Margin = New System.Windows.Forms.Padding(2)
        Me.pbx673.Name = "pbx673"
        Me.pbx673.Size = New System.Drawing.Size(77, 29)
        Me.pbx673.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbx673.TabIndex = 712
        Me.pbx673.TabStop = False
        Me.pbx673.Visible = False
        '
        'lblcmAe
        '
        Me.lblcmAe.BackColor = System.Drawing.Color.White
        Me.lblcmAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmAe.Location = New System.Drawing.Point(817, 514)
        Me.lblcmAe.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmAe.Name = "lblcmAe"
        Me.lblcmAe.Size = New System.Drawing.Size(33, 21)
        Me.lblcmAe.TabIndex = 726
        Me.lblcmAe.Text = "cm2"
        Me.lblcmAe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmAe.Visible = False
        '
        'txtAe
        '
        Me.txtAe.BackColor = System.Drawing.Color.White
        Me.txtAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAe.Location = New System.Drawing.Point(760, 514)
        Me.txtAe.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAe.Name = "txtAe"
        Me.txtAe.ReadOnly = True
        Me.txtAe.Size = New System.Drawing.Size(55, 21)
        Me.txtAe.TabIndex = 725
        Me.txtAe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAe.Visible = False
        '
        'pbxAe
        '
        Me.pbxAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAe.Image = CType(resources.GetObject("pbxAe.Image"), System.Drawing.Image)
        Me.pbxAe.Location = New System.Drawing.Point(692, 510)
        Me.pbxAe.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxAe.Name = "pbxAe"
        Me.pbxAe.Size = New System.Drawing.Size(66, 29)
        Me.pbxAe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxAe.TabIndex = 724
        Me.pbxAe.TabStop = False
        Me.pbxAe.Visible = False
        '
        'lblCalculaAe
        '
        Me.lblCalculaAe.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCalculaAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalculaAe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalculaAe.ForeColor = System.Drawing.Color.White
        Me.lblCalculaAe.Location = New System.Drawing.Point(564, 506)
        Me.lblCalculaAe.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCalculaAe.Name = "lblCalculaAe"
        Me.lblCalculaAe.Size = New System.Drawing.Size(119, 39)
        Me.lblCalculaAe.TabIndex = 723
        Me.lblCalculaAe.Text = "Se calcula el área efectiva Ae"
        Me.lblCalculaAe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCalculaAe.Visible = False
        '
        'pbxRc
        '
        Me.pbxRc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxRc.Image = CType(resources.GetObject("pbxRc.Image"), System.Drawing.Image)
        Me.pbxRc.Location = New System.Drawing.Point(292, 513)
        Me.pbxRc.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxRc.Name = "pbxRc"
        Me.pbxRc.Size = New System.Drawing.Size(93, 30)
        Me.pbxRc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxRc.TabIndex = 735
        Me.pbxRc.TabStop = False
        Me.pbxRc.Visible = False
        '
        'lblResistenciaMaxima
        '
        Me.lblResistenciaMaxima.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblResistenciaMaxima.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResistenciaMaxima.ForeColor = System.Drawing.Color.White
        Me.lblResistenciaMaxima.Location = New System.Drawing.Point(39, 506)
        Me.lblResistenciaMaxima.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblResistenciaMaxima.Name = "lblResistenciaMaxima"
        Me.lblResistenciaMaxima.Size = New System.Drawing.Size(246, 43)
        Me.lblResistenciaMaxima.TabIndex = 734
        Me.lblResistenciaMaxima.Text = "Resistencia máxima de la sección a Pandeo por Flexión y Pandeo Local"
        Me.lblResistenciaMaxima.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResistenciaMaxima.Visible = False
        '
        'lblcmRcInt
        '
        Me.lblcmRcInt.BackColor = System.Drawing.Color.White
        Me.lblcmRcInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRcInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRcInt.Location = New System.Drawing.Point(460, 528)
        Me.lblcmRcInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRcInt.Name = "lblcmRcInt"
        Me.lblcmRcInt.Size = New System.Drawing.Size(30, 21)
        Me.lblcmRcInt.TabIndex = 733
        Me.lblcmRcInt.Text = "kN"
        Me.lblcmRcInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRcInt.Visible = False
        '
        'txtRcInt
        '
        Me.txtRcInt.BackColor = System.Drawing.Color.White
        Me.txtRcInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRcInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRcInt.Location = New System.Drawing.Point(388, 528)
        Me.txtRcInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRcInt.Name = "txtRcInt"
        Me.txtRcInt.ReadOnly = True
        Me.txtRcInt.Size = New System.Drawing.Size(71, 21)
        Me.txtRcInt.TabIndex = 732
        Me.txtRcInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRcInt.Visible = False
        '
        'lblcmRc
        '
        Me.lblcmRc.BackColor = System.Drawing.Color.White
        Me.lblcmRc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRc.Location = New System.Drawing.Point(460, 505)
        Me.lblcmRc.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRc.Name = "lblcmRc"
        Me.lblcmRc.Size = New System.Drawing.Size(30, 21)
        Me.lblcmRc.TabIndex = 731
        Me.lblcmRc.Text = "Ton"
        Me.lblcmRc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRc.Visible = False
        '
        'txtRc
        '
        Me.txtRc.BackColor = System.Drawing.Color.White
        Me.txtRc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRc.Location = New System.Drawing.Point(388, 505)
        Me.txtRc.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRc.Name = "txtRc"
        Me.txtRc.ReadOnly = True
        Me.txtRc.Size = New System.Drawing.Size(71, 21)
        Me.txtRc.TabIndex = 730
        Me.txtRc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRc.Visible = False
        '
        'pbxRcAe
        '
        Me.pbxRcAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxRcAe.Image = CType(resources.GetObject("pbxRcAe.Image"), System.Drawing.Image)
        Me.pbxRcAe.Location = New System.Drawing.Point(7, 458)
        Me.pbxRcAe.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxRcAe.Name = "pbxRcAe"
        Me.pbxRcAe.Size = New System.Drawing.Size(10, 10)
        Me.pbxRcAe.TabIndex = 736
        Me.pbxRcAe.TabStop = False
        Me.pbxRcAe.Visible = False
        '
        'pbxRcAg
        '
        Me.pbxRcAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxRcAg.Image = CType(resources.GetObject("pbxRcAg.Image"), System.Drawing.Image)
        Me.pbxRcAg.Location = New System.Drawing.Point(7, 472)
        Me.pbxRcAg.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxRcAg.Name = "pbxRcAg"
        Me.pbxRcAg.Size = New System.Drawing.Size(10, 10)
        Me.pbxRcAg.TabIndex = 737
        Me.pbxRcAg.TabStop = False
        Me.pbxRcAg.Visible = False
        '
        'lblCalculaQs
        '
        Me.lblCalculaQs.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCalculaQs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalculaQs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalculaQs.ForeColor = System.Drawing.Color.White
        Me.lblCalculaQs.Location = New System.Drawing.Point(595, 236)
        Me.lblCalculaQs.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCalculaQs.Name = "lblCalculaQs"
        Me.lblCalculaQs.Size = New System.Drawing.Size(467, 28)
        Me.lblCalculaQs.TabIndex = 738
        Me.lblCalculaQs.Text = "La relación  b / t  es menor que el límite, no existe pandeo local"
        Me.lblCalculaQs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCalculaQs.Visible = False
        '
        'btnAdelante
        '
        Me.btnAdelante.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAdelante.ForeColor = System.Drawing.Color.White
        Me.btnAdelante.Location = New System.Drawing.Point(957, 506)
        Me.btnAdelante.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAdelante.Name = "btnAdelante"
        Me.btnAdelante.Size = New System.Drawing.Size(75, 43)
        Me.btnAdelante.TabIndex = 739
        Me.btnAdelante.Text = "Adelante"
        Me.btnAdelante.UseVisualStyleBackColor = False
        '
        'lblLetreroPandeoFlexion
        '
        Me.lblLetreroPandeoFlexion.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetreroPandeoFlexion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroPandeoFlexion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroPandeoFlexion.ForeColor = System.Drawing.Color.White
        Me.lblLetreroPandeoFlexion.Location = New System.Drawing.Point(190, 85)
        Me.lblLetreroPandeoFlexion.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroPandeoFlexion.Name = "lblLetreroPandeoFlexion"
        Me.lblLetreroPandeoFlexion.Size = New System.Drawing.Size(399, 44)
        Me.lblLetreroPandeoFlexion.TabIndex = 683
        Me.lblLetreroPandeoFlexion.Text = "El Esfuerzo de Pandeo por Flexión se calcula para la KL/r mayor"
        Me.lblLetreroPandeoFlexion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroPandeoFlexion.Visible = False
        '
        'lblLetreroN
        '
        Me.lblLetreroN.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetreroN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroN.ForeColor = System.Drawing.Color.White
        Me.lblLetreroN.Location = New System.Drawing.Point(42, 255)
        Me.lblLetreroN.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroN.Name = "lblLetreroN"
        Me.lblLetreroN.Size = New System.Drawing.Size(168, 36)
        Me.lblLetreroN.TabIndex = 740
        Me.lblLetreroN.Text = "Para el cálculo del Factor X se considera n = 1.4"
        Me.lblLetreroN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroN.Visible = False
        '
        'grbPropiedades
        '
        Me.grbPropiedades.BackColor = System.Drawing.Color.Black
        Me.grbPropiedades.Controls.Add(Me.lblrx2)
        Me.grbPropiedades.Controls.Add(Me.lblrx3)
        Me.grbPropiedades.Controls.Add(Me.lblNombre)
        Me.grbPropiedades.Controls.Add(Me.lblrx1)
        Me.grbPropiedades.Controls.Add(Me.lblArea2)
        Me.grbPropiedades.Controls.Add(Me.lbltp2)
        Me.grbPropiedades.Controls.Add(Me.lblArea)
        Me.grbPropiedades.Controls.Add(Me.lblArea1)
        Me.grbPropiedades.Controls.Add(Me.lblb1)
        Me.grbPropiedades.Controls.Add(Me.lblb)
        Me.grbPropiedades.Controls.Add(Me.lblb2)
        Me.grbPropiedades.Controls.Add(Me.lbltp1)
        Me.grbPropiedades.Controls.Add(Me.lbltp)
        Me.grbPropiedades.ForeColor = System.Drawing.Color.White
        Me.grbPropiedades.Location = New System.Drawing.Point(15, 83)
        Me.grbPropiedades.Name = "grbPropiedades"
        Me.grbPropiedades.Size = New System.Drawing.Size(160, 142)
        Me.grbPropiedades.TabIndex = 745
        Me.grbPropiedades.TabStop = False
        Me.grbPropiedades.Text = "Propiedades Angulo"
        '
        'lblrx2
        '
        Me.lblrx2.BackColor = System.Drawing.Color.White
        Me.lblrx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrx2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrx2.ForeColor = System.Drawing.Color.Black
        Me.lblrx2.Location = New System.Drawing.Point(113, 64)
        Me.lblrx2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblrx2.Name = "lblrx2"
        Me.lblrx2.Size = New System.Drawing.Size(41, 24)
        Me.lblrx2.TabIndex = 466
        Me.lblrx2.Text = "cm"
        Me.lblrx2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblrx3
        '
        Me.lblrx3.BackColor = System.Drawing.Color.White
        Me.lblrx3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrx3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrx3.ForeColor = System.Drawing.Color.Black
        Me.lblrx3.Location = New System.Drawing.Point(48, 64)
        Me.lblrx3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblrx3.Name = "lblrx3"
        Me.lblrx3.Size = New System.Drawing.Size(66, 24)
        Me.lblrx3.TabIndex = 465
        Me.lblrx3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNombre
        '
        Me.lblNombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombre.ForeColor = System.Drawing.Color.Black
        Me.lblNombre.Location = New System.Drawing.Point(6, 18)
        Me.lblNombre.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(148, 24)
        Me.lblNombre.TabIndex = 467
        Me.lblNombre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblrx1
        '
        Me.lblrx1.BackColor = System.Drawing.Color.White
        Me.lblrx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrx1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrx1.ForeColor = System.Drawing.Color.Black
        Me.lblrx1.Location = New System.Drawing.Point(6, 64)
        Me.lblrx1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblrx1.Name = "lblrx1"
        Me.lblrx1.Size = New System.Drawing.Size(43, 24)
        Me.lblrx1.TabIndex = 464
        Me.lblrx1.Text = "rx"
        Me.lblrx1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblArea2
        '
        Me.lblArea2.BackColor = System.Drawing.Color.White
        Me.lblArea2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblArea2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArea2.ForeColor = System.Drawing.Color.Black
        Me.lblArea2.Location = New System.Drawing.Point(113, 41)
        Me.lblArea2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblArea2.Name = "lblArea2"
        Me.lblArea2.Size = New System.Drawing.Size(41, 24)
        Me.lblArea2.TabIndex = 466
        Me.lblArea2.Text = "cm2"
        Me.lblArea2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltp2
        '
        Me.lbltp2.BackColor = System.Drawing.Color.White
        Me.lbltp2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltp2.ForeColor = System.Drawing.Color.Black
        Me.lbltp2.Location = New System.Drawing.Point(113, 110)
        Me.lbltp2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltp2.Name = "lbltp2"
        Me.lbltp2.Size = New System.Drawing.Size(41, 24)
        Me.lbltp2.TabIndex = 58
        Me.lbltp2.Text = "cm"
        Me.lbltp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblArea
        '
        Me.lblArea.BackColor = System.Drawing.Color.White
        Me.lblArea.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArea.ForeColor = System.Drawing.Color.Black
        Me.lblArea.Location = New System.Drawing.Point(48, 41)
        Me.lblArea.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblArea.Name = "lblArea"
        Me.lblArea.Size = New System.Drawing.Size(66, 24)
        Me.lblArea.TabIndex = 465
        Me.lblArea.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblArea1
        '
        Me.lblArea1.BackColor = System.Drawing.Color.White
        Me.lblArea1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblArea1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArea1.ForeColor = System.Drawing.Color.Black
        Me.lblArea1.Location = New System.Drawing.Point(6, 41)
        Me.lblArea1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblArea1.Name = "lblArea1"
        Me.lblArea1.Size = New System.Drawing.Size(43, 24)
        Me.lblArea1.TabIndex = 464
        Me.lblArea1.Text = "Area"
        Me.lblArea1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblb1
        '
        Me.lblb1.BackColor = System.Drawing.Color.White
        Me.lblb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblb1.ForeColor = System.Drawing.Color.Black
        Me.lblb1.Location = New System.Drawing.Point(6, 87)
        Me.lblb1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblb1.Name = "lblb1"
        Me.lblb1.Size = New System.Drawing.Size(43, 24)
        Me.lblb1.TabIndex = 53
        Me.lblb1.Text = "b"
        Me.lblb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblb
        '
        Me.lblb.BackColor = System.Drawing.Color.White
        Me.lblb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblb.ForeColor = System.Drawing.Color.Black
        Me.lblb.Location = New System.Drawing.Point(48, 87)
        Me.lblb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblb.Name = "lblb"
        Me.lblb.Size = New System.Drawing.Size(66, 24)
        Me.lblb.TabIndex = 54
        Me.lblb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblb2
        '
        Me.lblb2.BackColor = System.Drawing.Color.White
        Me.lblb2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblb2.ForeColor = System.Drawing.Color.Black
        Me.lblb2.Location = New System.Drawing.Point(113, 87)
        Me.lblb2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblb2.Name = "lblb2"
        Me.lblb2.Size = New System.Drawing.Size(41, 24)
        Me.lblb2.TabIndex = 55
        Me.lblb2.Text = "cm"
        Me.lblb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltp1
        '
        Me.lbltp1.BackColor = System.Drawing.Color.White
        Me.lbltp1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltp1.ForeColor = System.Drawing.Color.Black
        Me.lbltp1.Location = New System.Drawing.Point(6, 110)
        Me.lbltp1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltp1.Name = "lbltp1"
        Me.lbltp1.Size = New System.Drawing.Size(43, 24)
        Me.lbltp1.TabIndex = 56
        Me.lbltp1.Text = "t"
        Me.lbltp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltp
        '
        Me.lbltp.BackColor = System.Drawing.Color.White
        Me.lbltp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltp.ForeColor = System.Drawing.Color.Black
        Me.lbltp.Location = New System.Drawing.Point(48, 110)
        Me.lbltp.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltp.Name = "lbltp"
        Me.lbltp.Size = New System.Drawing.Size(66, 24)
        Me.lbltp.TabIndex = 57
        Me.lbltp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmCompresionLINTC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1084, 566)
        Me.Controls.Add(Me.grbPropiedades)
        Me.Controls.Add(Me.lblLetreroN)
        Me.Controls.Add(Me.btnAdelante)
        Me.Controls.Add(Me.lblCalculaQs)
        Me.Controls.Add(Me.pbxRcAg)
        Me.Controls.Add(Me.pbxRcAe)
        Me.Controls.Add(Me.pbxRc)
        Me.Controls.Add(Me.lblResistenciaMaxima)
        Me.Controls.Add(Me.lblcmRcInt)
        Me.Controls.Add(Me.txtRcInt)
        Me.Controls.Add(Me.lblcmRc)
        Me.Controls.Add(Me.txtRc)
        Me.Controls.Add(Me.lblcmAe)
        Me.Controls.Add(Me.txtAe)
        Me.Controls.Add(Me.pbxAe)
        Me.Controls.Add(Me.lblCalculaAe)
        Me.Controls.Add(Me.lblcmrob)
        Me.Controls.Add(Me.txtrob)
        Me.Controls.Add(Me.lblLetreroRoPatin)
        Me.Controls.Add(Me.pbxbeb)
        Me.Controls.Add(Me.lblcmbeb)
        Me.Controls.Add(Me.txtbeb)
        Me.Controls.Add(Me.pbxrob)
        Me.Controls.Add(Me.txtropatin)
        Me.Controls.Add(Me.pbxropatin)
        Me.Controls.Add(Me.lblLetrero673MenorB)
        Me.Controls.Add(Me.pbx673)
        Me.Controls.Add(Me.txtLamdaa)
        Me.Controls.Add(Me.pbxLamdaa)
        Me.Controls.Add(Me.lblLetreroLamdaP)
        Me.Controls.Add(Me.txtbt)
        Me.Controls.Add(Me.lblLetrerobt)
        Me.Controls.Add(Me.lblPandeoLocal)
        Me.Controls.Add(Me.txt56)
        Me.Controls.Add(Me.pbx56)
        Me.Controls.Add(Me.lblFnCompresion)
        Me.Controls.Add(Me.lblcmPnInt)
        Me.Controls.Add(Me.txtPnInt)
        Me.Controls.Add(Me.lblcmPn)
        Me.Controls.Add(Me.txtPn)
        Me.Controls.Add(Me.pbxPn)
        Me.Controls.Add(Me.lblEsfuerzoMenorX)
        Me.Controls.Add(Me.txtXx)
        Me.Controls.Add(Me.pbxXx)
        Me.Controls.Add(Me.pbxFez)
        Me.Controls.Add(Me.pbxFey)
        Me.Controls.Add(Me.pbxFe)
        Me.Controls.Add(Me.pbxFex)
        Me.Controls.Add(Me.lblcmFeInt)
        Me.Controls.Add(Me.txtFeInt)
        Me.Controls.Add(Me.lblcmFe)
        Me.Controls.Add(Me.txtFe)
        Me.Controls.Add(Me.txtN)
        Me.Controls.Add(Me.lblN)
        Me.Controls.Add(Me.lblLetreroPandeoFlexion)
        Me.Controls.Add(Me.lblcmrz)
        Me.Controls.Add(Me.txtrz)
        Me.Controls.Add(Me.lblrz)
        Me.Controls.Add(Me.lblcmrx)
        Me.Controls.Add(Me.txtrx)
        Me.Controls.Add(Me.lblrx)
        Me.Controls.Add(Me.lblLetreroInicial)
        Me.Controls.Add(Me.lblKlz)
        Me.Controls.Add(Me.lblKLx)
        Me.Controls.Add(Me.txtKlz)
        Me.Controls.Add(Me.txtKlx)
        Me.Controls.Add(Me.txtKz)
        Me.Controls.Add(Me.lblKz)
        Me.Controls.Add(Me.txtKx)
        Me.Controls.Add(Me.lblKx)
        Me.Controls.Add(Me.txtLz)
        Me.Controls.Add(Me.lblcmLz)
        Me.Controls.Add(Me.lblLz)
        Me.Controls.Add(Me.txtLx)
        Me.Controls.Add(Me.lblcmLx)
        Me.Controls.Add(Me.lblLx)
        Me.Name = "frmCompresionLINTC"
        Me.Text = "frmCompresionLINTC"
        CType(Me.pbxFex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFez, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxXx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxPn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLamdaa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxbeb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxrob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxropatin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbx673, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxRc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxRcAe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxRcAg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbPropiedades.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblcmrz As System.Windows.Forms.Label
    Friend WithEvents txtrz As System.Windows.Forms.TextBox
    Friend WithEvents lblrz As System.Windows.Forms.Label
    Friend WithEvents lblcmrx As System.Windows.Forms.Label
    Friend WithEvents txtrx As System.Windows.Forms.TextBox
    Friend WithEvents lblrx As System.Windows.Forms.Label
    Friend WithEvents lblLetreroInicial As System.Windows.Forms.Label
    Friend WithEvents lblKlz As System.Windows.Forms.Label
    Friend WithEvents lblKLx As System.Windows.Forms.Label
    Friend WithEvents txtKlz As System.Windows.Forms.TextBox
    Friend WithEvents txtKlx As System.Windows.Forms.TextBox
    Friend WithEvents txtKz As System.Windows.Forms.TextBox
    Friend WithEvents lblKz As System.Windows.Forms.Label
    Friend WithEvents txtKx As System.Windows.Forms.TextBox
    Friend WithEvents lblKx As System.Windows.Forms.Label
    Friend WithEvents txtLz As System.Windows.Forms.TextBox
    Friend WithEvents lblcmLz As System.Windows.Forms.Label
    Friend WithEvents lblLz As System.Windows.Forms.Label
    Friend WithEvents txtLx As System.Windows.Forms.TextBox
    Friend WithEvents lblcmLx As System.Windows.Forms.Label
    Friend WithEvents lblLx As System.Windows.Forms.Label
    Friend WithEvents txtN As System.Windows.Forms.TextBox
    Friend WithEvents lblN As System.Windows.Forms.Label
    Friend WithEvents pbxFex As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmFeInt As System.Windows.Forms.Label
    Friend WithEvents txtFeInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFe As System.Windows.Forms.Label
    Friend WithEvents txtFe As System.Windows.Forms.TextBox
    Friend WithEvents pbxFe As System.Windows.Forms.PictureBox
    Friend WithEvents pbxFey As System.Windows.Forms.PictureBox
    Friend WithEvents pbxFez As System.Windows.Forms.PictureBox
    Friend WithEvents txtXx As System.Windows.Forms.TextBox
    Friend WithEvents pbxXx As System.Windows.Forms.PictureBox
    Friend WithEvents lblEsfuerzoMenorX As System.Windows.Forms.Label
    Friend WithEvents lblFnCompresion As System.Windows.Forms.Label
    Friend WithEvents lblcmPnInt As System.Windows.Forms.Label
    Friend WithEvents txtPnInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPn As System.Windows.Forms.Label
    Friend WithEvents txtPn As System.Windows.Forms.TextBox
    Friend WithEvents pbxPn As System.Windows.Forms.PictureBox
    Friend WithEvents txt56 As System.Windows.Forms.TextBox
    Friend WithEvents pbx56 As System.Windows.Forms.PictureBox
    Friend WithEvents lblPandeoLocal As System.Windows.Forms.Label
    Friend WithEvents lblLetrerobt As System.Windows.Forms.Label
    Friend WithEvents txtbt As System.Windows.Forms.TextBox
    Friend WithEvents txtLamdaa As System.Windows.Forms.TextBox
    Friend WithEvents pbxLamdaa As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetreroLamdaP As System.Windows.Forms.Label
    Friend WithEvents lblcmrob As System.Windows.Forms.Label
    Friend WithEvents txtrob As System.Windows.Forms.TextBox
    Friend WithEvents lblLetreroRoPatin As System.Windows.Forms.Label
    Friend WithEvents pbxbeb As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmbeb As System.Windows.Forms.Label
    Friend WithEvents txtbeb As System.Windows.Forms.TextBox
    Friend WithEvents pbxrob As System.Windows.Forms.PictureBox
    Friend WithEvents txtropatin As System.Windows.Forms.TextBox
    Friend WithEvents pbxropatin As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetrero673MenorB As System.Windows.Forms.Label
    Friend WithEvents pbx673 As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmAe As System.Windows.Forms.Label
    Friend WithEvents txtAe As System.Windows.Forms.TextBox
    Friend WithEvents pbxAe As System.Windows.Forms.PictureBox
    Friend WithEvents lblCalculaAe As System.Windows.Forms.Label
    Friend WithEvents pbxRc As System.Windows.Forms.PictureBox
    Friend WithEvents lblResistenciaMaxima As System.Windows.Forms.Label
    Friend WithEvents lblcmRcInt As System.Windows.Forms.Label
    Friend WithEvents txtRcInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmRc As System.Windows.Forms.Label
    Friend WithEvents txtRc As System.Windows.Forms.TextBox
    Friend WithEvents pbxRcAe As System.Windows.Forms.PictureBox
    Friend WithEvents pbxRcAg As System.Windows.Forms.PictureBox
    Friend WithEvents lblCalculaQs As System.Windows.Forms.Label
    Friend WithEvents btnAdelante As System.Windows.Forms.Button
    Friend WithEvents lblLetreroPandeoFlexion As System.Windows.Forms.Label
    Friend WithEvents lblLetreroN As System.Windows.Forms.Label
    Friend WithEvents grbPropiedades As System.Windows.Forms.GroupBox
    Friend WithEvents lblrx2 As System.Windows.Forms.Label
    Friend WithEvents lblrx3 As System.Windows.Forms.Label
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents lblrx1 As System.Windows.Forms.Label
    Friend WithEvents lblArea2 As System.Windows.Forms.Label
    Friend WithEvents lbltp2 As System.Windows.Forms.Label
    Friend WithEvents lblArea As System.Windows.Forms.Label
    Friend WithEvents lblArea1 As System.Windows.Forms.Label
    Friend WithEvents lblb1 As System.Windows.Forms.Label
    Friend WithEvents lblb As System.Windows.Forms.Label
    Friend WithEvents lblb2 As System.Windows.Forms.Label
    Friend WithEvents lbltp1 As System.Windows.Forms.Label
    Friend WithEvents lbltp As System.Windows.Forms.Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFlexoxompresionNTC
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFlexoxompresionNTC))
        Me.txtMrxInt = New System.Windows.Forms.TextBox()
        Me.lblcmMrxInt = New System.Windows.Forms.Label()
        Me.txtMryInt = New System.Windows.Forms.TextBox()
        Me.lblcmMryInt = New System.Windows.Forms.Label()
        Me.txtRcInt = New System.Windows.Forms.TextBox()
        Me.lblcmRcInt = New System.Windows.Forms.Label()
        Me.txtMuoyInt = New System.Windows.Forms.TextBox()
        Me.lblcmMuoxInt = New System.Windows.Forms.Label()
        Me.txtMuoxInt = New System.Windows.Forms.TextBox()
        Me.lblcmMuoyInt = New System.Windows.Forms.Label()
        Me.txtPuInt = New System.Windows.Forms.TextBox()
        Me.lblcmPuInt = New System.Windows.Forms.Label()
        Me.lblDisponibles = New System.Windows.Forms.Label()
        Me.lblResistencias = New System.Windows.Forms.Label()
        Me.lblRc = New System.Windows.Forms.Label()
        Me.lblMry = New System.Windows.Forms.Label()
        Me.txtRc = New System.Windows.Forms.TextBox()
        Me.lblMrx = New System.Windows.Forms.Label()
        Me.lblcmRc = New System.Windows.Forms.Label()
        Me.lblcmMry = New System.Windows.Forms.Label()
        Me.txtMry = New System.Windows.Forms.TextBox()
        Me.txtMrx = New System.Windows.Forms.TextBox()
        Me.lblcmMrx = New System.Windows.Forms.Label()
        Me.txtMuoy = New System.Windows.Forms.TextBox()
        Me.lblcmMuox = New System.Windows.Forms.Label()
        Me.txtMuox = New System.Windows.Forms.TextBox()
        Me.lblcmMuoy = New System.Windows.Forms.Label()
        Me.lblMuox = New System.Windows.Forms.Label()
        Me.lblMuoy = New System.Windows.Forms.Label()
        Me.lblPu = New System.Windows.Forms.Label()
        Me.txtPu = New System.Windows.Forms.TextBox()
        Me.lblcmPu = New System.Windows.Forms.Label()
        Me.txtSuma2 = New System.Windows.Forms.TextBox()
        Me.pbxSumaColumna = New System.Windows.Forms.PictureBox()
        Me.txtSuma8506 = New System.Windows.Forms.TextBox()
        Me.pbxSuma8506 = New System.Windows.Forms.PictureBox()
        Me.txtSumaSin = New System.Windows.Forms.TextBox()
        Me.pbxSumaSin = New System.Windows.Forms.PictureBox()
        Me.lblLetreroSuma3 = New System.Windows.Forms.Label()
        Me.lblLetreroSumaExtremos = New System.Windows.Forms.Label()
        Me.txtSumaExtremos = New System.Windows.Forms.TextBox()
        Me.lblSumaInteraccion = New System.Windows.Forms.Label()
        Me.txtSuma4 = New System.Windows.Forms.TextBox()
        Me.pbxEjemplo = New System.Windows.Forms.PictureBox()
        Me.btnAdelante = New System.Windows.Forms.Button()
        Me.txtMxuoyInt = New System.Windows.Forms.TextBox()
        Me.lblcmMxuoxInt = New System.Windows.Forms.Label()
        Me.txtMxuoxInt = New System.Windows.Forms.TextBox()
        Me.lblcmMxuoyInt = New System.Windows.Forms.Label()
        Me.txtMxuoy = New System.Windows.Forms.TextBox()
        Me.lblcmMxuox = New System.Windows.Forms.Label()
        Me.txtMxuox = New System.Windows.Forms.TextBox()
        Me.lblcmMxuoy = New System.Windows.Forms.Label()
        Me.lblMxuox = New System.Windows.Forms.Label()
        Me.lblMxuoy = New System.Windows.Forms.Label()
        Me.pbxEjemploSegundo = New System.Windows.Forms.PictureBox()
        Me.pbxEjemploPrimero = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblCargasColumna = New System.Windows.Forms.Label()
        Me.lblLetreroExtremos = New System.Windows.Forms.Label()
        Me.lblLetreroCompleta = New System.Windows.Forms.Label()
        Me.lblLetreroDosCondiciones = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pbxTexto = New System.Windows.Forms.PictureBox()
        Me.pbxTextoExtremos = New System.Windows.Forms.PictureBox()
        Me.pbxTextoColumnaCompleta = New System.Windows.Forms.PictureBox()
        CType(Me.pbxSumaColumna, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSuma8506, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSumaSin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEjemplo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEjemploSegundo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEjemploPrimero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoExtremos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoColumnaCompleta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtMrxInt
        '
        Me.txtMrxInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMrxInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMrxInt.Location = New System.Drawing.Point(790, 78)
        Me.txtMrxInt.Multiline = True
        Me.txtMrxInt.Name = "txtMrxInt"
        Me.txtMrxInt.Size = New System.Drawing.Size(56, 21)
        Me.txtMrxInt.TabIndex = 386
        Me.txtMrxInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMrxInt.Visible = False
        '
        'lblcmMrxInt
        '
        Me.lblcmMrxInt.BackColor = System.Drawing.Color.White
        Me.lblcmMrxInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMrxInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMrxInt.Location = New System.Drawing.Point(847, 78)
        Me.lblcmMrxInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMrxInt.Name = "lblcmMrxInt"
        Me.lblcmMrxInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMrxInt.TabIndex = 385
        Me.lblcmMrxInt.Text = "kN-m"
        Me.lblcmMrxInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMrxInt.Visible = False
        '
        'txtMryInt
        '
        Me.txtMryInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMryInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMryInt.Location = New System.Drawing.Point(790, 126)
        Me.txtMryInt.Multiline = True
        Me.txtMryInt.Name = "txtMryInt"
        Me.txtMryInt.Size = New System.Drawing.Size(56, 21)
        Me.txtMryInt.TabIndex = 384
        Me.txtMryInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMryInt.Visible = False
        '
        'lblcmMryInt
        '
        Me.lblcmMryInt.BackColor = System.Drawing.Color.White
        Me.lblcmMryInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMryInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMryInt.Location = New System.Drawing.Point(847, 126)
        Me.lblcmMryInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMryInt.Name = "lblcmMryInt"
        Me.lblcmMryInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMryInt.TabIndex = 383
        Me.lblcmMryInt.Text = "kN-m"
        Me.lblcmMryInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMryInt.Visible = False
        '
        'txtRcInt
        '
        Me.txtRcInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRcInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRcInt.Location = New System.Drawing.Point(598, 95)
        Me.txtRcInt.Multiline = True
        Me.txtRcInt.Name = "txtRcInt"
        Me.txtRcInt.Size = New System.Drawing.Size(56, 21)
        Me.txtRcInt.TabIndex = 382
        Me.txtRcInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRcInt.Visible = False
        '
        'lblcmRcInt
        '
        Me.lblcmRcInt.BackColor = System.Drawing.Color.White
        Me.lblcmRcInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRcInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRcInt.Location = New System.Drawing.Point(655, 95)
        Me.lblcmRcInt.Name = "lblcmRcInt"
        Me.lblcmRcInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmRcInt.TabIndex = 381
        Me.lblcmRcInt.Text = "kN"
        Me.lblcmRcInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRcInt.Visible = False
        '
        'txtMuoyInt
        '
        Me.txtMuoyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMuoyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMuoyInt.Location = New System.Drawing.Point(790, 277)
        Me.txtMuoyInt.Multiline = True
        Me.txtMuoyInt.Name = "txtMuoyInt"
        Me.txtMuoyInt.Size = New System.Drawing.Size(56, 21)
        Me.txtMuoyInt.TabIndex = 380
        Me.txtMuoyInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMuoyInt.Visible = False
        '
        'lblcmMuoxInt
        '
        Me.lblcmMuoxInt.BackColor = System.Drawing.Color.White
        Me.lblcmMuoxInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMuoxInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMuoxInt.Location = New System.Drawing.Point(847, 228)
        Me.lblcmMuoxInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMuoxInt.Name = "lblcmMuoxInt"
        Me.lblcmMuoxInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMuoxInt.TabIndex = 377
        Me.lblcmMuoxInt.Text = "kN-m"
        Me.lblcmMuoxInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMuoxInt.Visible = False
        '
        'txtMuoxInt
        '
        Me.txtMuoxInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMuoxInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMuoxInt.Location = New System.Drawing.Point(790, 228)
        Me.txtMuoxInt.Multiline = True
        Me.txtMuoxInt.Name = "txtMuoxInt"
        Me.txtMuoxInt.Size = New System.Drawing.Size(56, 21)
        Me.txtMuoxInt.TabIndex = 379
        Me.txtMuoxInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMuoxInt.Visible = False
        '
        'lblcmMuoyInt
        '
        Me.lblcmMuoyInt.BackColor = System.Drawing.Color.White
        Me.lblcmMuoyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMuoyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMuoyInt.Location = New System.Drawing.Point(847, 277)
        Me.lblcmMuoyInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMuoyInt.Name = "lblcmMuoyInt"
        Me.lblcmMuoyInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMuoyInt.TabIndex = 378
        Me.lblcmMuoyInt.Text = "kN-m"
        Me.lblcmMuoyInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMuoyInt.Visible = False
        '
        'txtPuInt
        '
        Me.txtPuInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPuInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPuInt.Location = New System.Drawing.Point(598, 253)
        Me.txtPuInt.Multiline = True
        Me.txtPuInt.Name = "txtPuInt"
        Me.txtPuInt.Size = New System.Drawing.Size(56, 21)
        Me.txtPuInt.TabIndex = 376
        Me.txtPuInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPuInt.Visible = False
        '
        'lblcmPuInt
        '
        Me.lblcmPuInt.BackColor = System.Drawing.Color.White
        Me.lblcmPuInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPuInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmPuInt.Location = New System.Drawing.Point(655, 253)
        Me.lblcmPuInt.Name = "lblcmPuInt"
        Me.lblcmPuInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmPuInt.TabIndex = 375
        Me.lblcmPuInt.Text = "kN"
        Me.lblcmPuInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmPuInt.Visible = False
        '
        'lblDisponibles
        '
        Me.lblDisponibles.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDisponibles.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDisponibles.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisponibles.ForeColor = System.Drawing.Color.White
        Me.lblDisponibles.Location = New System.Drawing.Point(529, 11)
        Me.lblDisponibles.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblDisponibles.Name = "lblDisponibles"
        Me.lblDisponibles.Size = New System.Drawing.Size(389, 35)
        Me.lblDisponibles.TabIndex = 374
        Me.lblDisponibles.Text = "Resistencias disponibles"
        Me.lblDisponibles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDisponibles.Visible = False
        '
        'lblResistencias
        '
        Me.lblResistencias.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblResistencias.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblResistencias.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResistencias.ForeColor = System.Drawing.Color.White
        Me.lblResistencias.Location = New System.Drawing.Point(454, 158)
        Me.lblResistencias.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblResistencias.Name = "lblResistencias"
        Me.lblResistencias.Size = New System.Drawing.Size(518, 35)
        Me.lblResistencias.TabIndex = 373
        Me.lblResistencias.Text = "Cargas en extremos de columnas, se consideraron iguales en ambos extremos"
        Me.lblResistencias.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResistencias.Visible = False
        '
        'lblRc
        '
        Me.lblRc.BackColor = System.Drawing.Color.White
        Me.lblRc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRc.Location = New System.Drawing.Point(546, 84)
        Me.lblRc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRc.Name = "lblRc"
        Me.lblRc.Size = New System.Drawing.Size(50, 21)
        Me.lblRc.TabIndex = 370
        Me.lblRc.Text = "Rc ="
        Me.lblRc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRc.Visible = False
        '
        'lblMry
        '
        Me.lblMry.BackColor = System.Drawing.Color.White
        Me.lblMry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMry.Location = New System.Drawing.Point(737, 113)
        Me.lblMry.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMry.Name = "lblMry"
        Me.lblMry.Size = New System.Drawing.Size(50, 21)
        Me.lblMry.TabIndex = 366
        Me.lblMry.Text = "Mry ="
        Me.lblMry.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMry.Visible = False
        '
        'txtRc
        '
        Me.txtRc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRc.Location = New System.Drawing.Point(598, 72)
        Me.txtRc.Multiline = True
        Me.txtRc.Name = "txtRc"
        Me.txtRc.Size = New System.Drawing.Size(56, 21)
        Me.txtRc.TabIndex = 372
        Me.txtRc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRc.Visible = False
        '
        'lblMrx
        '
        Me.lblMrx.BackColor = System.Drawing.Color.White
        Me.lblMrx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMrx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMrx.Location = New System.Drawing.Point(737, 65)
        Me.lblMrx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMrx.Name = "lblMrx"
        Me.lblMrx.Size = New System.Drawing.Size(50, 21)
        Me.lblMrx.TabIndex = 364
        Me.lblMrx.Text = "Mrx ="
        Me.lblMrx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMrx.Visible = False
        '
        'lblcmRc
        '
        Me.lblcmRc.BackColor = System.Drawing.Color.White
        Me.lblcmRc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRc.Location = New System.Drawing.Point(655, 72)
        Me.lblcmRc.Name = "lblcmRc"
        Me.lblcmRc.Size = New System.Drawing.Size(45, 21)
        Me.lblcmRc.TabIndex = 371
        Me.lblcmRc.Text = "Ton"
        Me.lblcmRc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRc.Visible = False
        '
        'lblcmMry
        '
        Me.lblcmMry.BackColor = System.Drawing.Color.White
        Me.lblcmMry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMry.Location = New System.Drawing.Point(847, 104)
        Me.lblcmMry.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMry.Name = "lblcmMry"
        Me.lblcmMry.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMry.TabIndex = 367
        Me.lblcmMry.Text = "Ton-m"
        Me.lblcmMry.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMry.Visible = False
        '
        'txtMry
        '
        Me.txtMry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMry.Location = New System.Drawing.Point(790, 104)
        Me.txtMry.Multiline = True
        Me.txtMry.Name = "txtMry"
        Me.txtMry.Size = New System.Drawing.Size(56, 21)
        Me.txtMry.TabIndex = 369
        Me.txtMry.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMry.Visible = False
        '
        'txtMrx
        '
        Me.txtMrx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMrx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMrx.Location = New System.Drawing.Point(790, 55)
        Me.txtMrx.Multiline = True
        Me.txtMrx.Name = "txtMrx"
        Me.txtMrx.Size = New System.Drawing.Size(56, 21)
        Me.txtMrx.TabIndex = 368
        Me.txtMrx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMrx.Visible = False
        '
        'lblcmMrx
        '
        Me.lblcmMrx.BackColor = System.Drawing.Color.White
        Me.lblcmMrx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMrx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMrx.Location = New System.Drawing.Point(847, 55)
        Me.lblcmMrx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMrx.Name = "lblcmMrx"
        Me.lblcmMrx.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMrx.TabIndex = 365
        Me.lblcmMrx.Text = "Ton-m"
        Me.lblcmMrx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMrx.Visible = False
        '
        'txtMuoy
        '
        Me.txtMuoy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMuoy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMuoy.Location = New System.Drawing.Point(790, 254)
        Me.txtMuoy.Multiline = True
        Me.txtMuoy.Name = "txtMuoy"
        Me.txtMuoy.Size = New System.Drawing.Size(56, 21)
        Me.txtMuoy.TabIndex = 363
        Me.txtMuoy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMuoy.Visible = False
        '
        'lblcmMuox
        '
        Me.lblcmMuox.BackColor = System.Drawing.Color.White
        Me.lblcmMuox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMuox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMuox.Location = New System.Drawing.Point(847, 205)
        Me.lblcmMuox.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMuox.Name = "lblcmMuox"
        Me.lblcmMuox.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMuox.TabIndex = 359
        Me.lblcmMuox.Text = "Ton-m"
        Me.lblcmMuox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMuox.Visible = False
        '
        'txtMuox
        '
        Me.txtMuox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMuox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMuox.Location = New System.Drawing.Point(790, 205)
        Me.txtMuox.Multiline = True
        Me.txtMuox.Name = "txtMuox"
        Me.txtMuox.Size = New System.Drawing.Size(56, 21)
        Me.txtMuox.TabIndex = 362
        Me.txtMuox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMuox.Visible = False
        '
        'lblcmMuoy
        '
        Me.lblcmMuoy.BackColor = System.Drawing.Color.White
        Me.lblcmMuoy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMuoy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMuoy.Location = New System.Drawing.Point(847, 254)
        Me.lblcmMuoy.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMuoy.Name = "lblcmMuoy"
        Me.lblcmMuoy.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMuoy.TabIndex = 361
        Me.lblcmMuoy.Text = "Ton-m"
        Me.lblcmMuoy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMuoy.Visible = False
        '
        'lblMuox
        '
        Me.lblMuox.BackColor = System.Drawing.Color.White
        Me.lblMuox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMuox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMuox.Location = New System.Drawing.Point(738, 216)
        Me.lblMuox.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMuox.Name = "lblMuox"
        Me.lblMuox.Size = New System.Drawing.Size(50, 21)
        Me.lblMuox.TabIndex = 358
        Me.lblMuox.Text = "Muox ="
        Me.lblMuox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMuox.Visible = False
        '
        'lblMuoy
        '
        Me.lblMuoy.BackColor = System.Drawing.Color.White
        Me.lblMuoy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMuoy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMuoy.Location = New System.Drawing.Point(738, 265)
        Me.lblMuoy.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMuoy.Name = "lblMuoy"
        Me.lblMuoy.Size = New System.Drawing.Size(50, 21)
        Me.lblMuoy.TabIndex = 360
        Me.lblMuoy.Text = "Muoy ="
        Me.lblMuoy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMuoy.Visible = False
        '
        'lblPu
        '
        Me.lblPu.BackColor = System.Drawing.Color.White
        Me.lblPu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPu.Location = New System.Drawing.Point(545, 241)
        Me.lblPu.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPu.Name = "lblPu"
        Me.lblPu.Size = New System.Drawing.Size(50, 21)
        Me.lblPu.TabIndex = 355
        Me.lblPu.Text = "Pu ="
        Me.lblPu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPu.Visible = False
        '
        'txtPu
        '
        Me.txtPu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPu.Location = New System.Drawing.Point(598, 230)
        Me.txtPu.Multiline = True
        Me.txtPu.Name = "txtPu"
        Me.txtPu.Size = New System.Drawing.Size(56, 21)
        Me.txtPu.TabIndex = 357
        Me.txtPu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPu.Visible = False
        '
        'lblcmPu
        '
        Me.lblcmPu.BackColor = System.Drawing.Color.White
        Me.lblcmPu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmPu.Location = New System.Drawing.Point(655, 230)
        Me.lblcmPu.Name = "lblcmPu"
        Me.lblcmPu.Size = New System.Drawing.Size(45, 21)
        Me.lblcmPu.TabIndex = 356
        Me.lblcmPu.Text = "Ton"
        Me.lblcmPu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmPu.Visible = False
        '
        'txtSuma2
        '
        Me.txtSuma2.BackColor = System.Drawing.Color.White
        Me.txtSuma2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuma2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSuma2.Location = New System.Drawing.Point(369, 583)
        Me.txtSuma2.Name = "txtSuma2"
        Me.txtSuma2.ReadOnly = True
        Me.txtSuma2.Size = New System.Drawing.Size(60, 21)
        Me.txtSuma2.TabIndex = 402
        Me.txtSuma2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSuma2.Visible = False
        '
        'pbxSumaColumna
        '
        Me.pbxSumaColumna.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxSumaColumna.Image = CType(resources.GetObject("pbxSumaColumna.Image"), System.Drawing.Image)
        Me.pbxSumaColumna.Location = New System.Drawing.Point(185, 567)
        Me.pbxSumaColumna.Name = "pbxSumaColumna"
        Me.pbxSumaColumna.Size = New System.Drawing.Size(180, 54)
        Me.pbxSumaColumna.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxSumaColumna.TabIndex = 401
        Me.pbxSumaColumna.TabStop = False
        Me.pbxSumaColumna.Visible = False
        '
        'txtSuma8506
        '
        Me.txtSuma8506.BackColor = System.Drawing.Color.White
        Me.txtSuma8506.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuma8506.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSuma8506.Location = New System.Drawing.Point(674, 422)
        Me.txtSuma8506.Name = "txtSuma8506"
        Me.txtSuma8506.ReadOnly = True
        Me.txtSuma8506.Size = New System.Drawing.Size(60, 21)
        Me.txtSuma8506.TabIndex = 400
        Me.txtSuma8506.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSuma8506.Visible = False
        '
        'pbxSuma8506
        '
        Me.pbxSuma8506.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxSuma8506.Image = CType(resources.GetObject("pbxSuma8506.Image"), System.Drawing.Image)
        Me.pbxSuma8506.Location = New System.Drawing.Point(454, 404)
        Me.pbxSuma8506.Name = "pbxSuma8506"
        Me.pbxSuma8506.Size = New System.Drawing.Size(216, 54)
        Me.pbxSuma8506.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxSuma8506.TabIndex = 399
        Me.pbxSuma8506.TabStop = False
        Me.pbxSuma8506.Visible = False
        '
        'txtSumaSin
        '
        Me.txtSumaSin.BackColor = System.Drawing.Color.White
        Me.txtSumaSin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSumaSin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSumaSin.Location = New System.Drawing.Point(912, 420)
        Me.txtSumaSin.Name = "txtSumaSin"
        Me.txtSumaSin.ReadOnly = True
        Me.txtSumaSin.Size = New System.Drawing.Size(60, 21)
        Me.txtSumaSin.TabIndex = 404
        Me.txtSumaSin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSumaSin.Visible = False
        '
        'pbxSumaSin
        '
        Me.pbxSumaSin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxSumaSin.Image = CType(resources.GetObject("pbxSumaSin.Image"), System.Drawing.Image)
        Me.pbxSumaSin.Location = New System.Drawing.Point(745, 404)
        Me.pbxSumaSin.Name = "pbxSumaSin"
        Me.pbxSumaSin.Size = New System.Drawing.Size(165, 54)
        Me.pbxSumaSin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxSumaSin.TabIndex = 403
        Me.pbxSumaSin.TabStop = False
        Me.pbxSumaSin.Visible = False
        '
        'lblLetreroSuma3
        '
        Me.lblLetreroSuma3.BackColor = System.Drawing.Color.Red
        Me.lblLetreroSuma3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroSuma3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroSuma3.ForeColor = System.Drawing.Color.White
        Me.lblLetreroSuma3.Location = New System.Drawing.Point(15, 576)
        Me.lblLetreroSuma3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblLetreroSuma3.Name = "lblLetreroSuma3"
        Me.lblLetreroSuma3.Size = New System.Drawing.Size(162, 35)
        Me.lblLetreroSuma3.TabIndex = 407
        Me.lblLetreroSuma3.Text = "Suma de Interacción en columna completa"
        Me.lblLetreroSuma3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroSuma3.Visible = False
        '
        'lblLetreroSumaExtremos
        '
        Me.lblLetreroSumaExtremos.BackColor = System.Drawing.Color.Red
        Me.lblLetreroSumaExtremos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroSumaExtremos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroSumaExtremos.ForeColor = System.Drawing.Color.White
        Me.lblLetreroSumaExtremos.Location = New System.Drawing.Point(571, 473)
        Me.lblLetreroSumaExtremos.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblLetreroSumaExtremos.Name = "lblLetreroSumaExtremos"
        Me.lblLetreroSumaExtremos.Size = New System.Drawing.Size(231, 27)
        Me.lblLetreroSumaExtremos.TabIndex = 410
        Me.lblLetreroSumaExtremos.Text = "Suma de Interacción en los extremos"
        Me.lblLetreroSumaExtremos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroSumaExtremos.Visible = False
        '
        'txtSumaExtremos
        '
        Me.txtSumaExtremos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSumaExtremos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSumaExtremos.Location = New System.Drawing.Point(806, 477)
        Me.txtSumaExtremos.Multiline = True
        Me.txtSumaExtremos.Name = "txtSumaExtremos"
        Me.txtSumaExtremos.Size = New System.Drawing.Size(50, 21)
        Me.txtSumaExtremos.TabIndex = 409
        Me.txtSumaExtremos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSumaExtremos.Visible = False
        '
        'lblSumaInteraccion
        '
        Me.lblSumaInteraccion.BackColor = System.Drawing.Color.Red
        Me.lblSumaInteraccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSumaInteraccion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSumaInteraccion.ForeColor = System.Drawing.Color.White
        Me.lblSumaInteraccion.Location = New System.Drawing.Point(469, 580)
        Me.lblSumaInteraccion.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblSumaInteraccion.Name = "lblSumaInteraccion"
        Me.lblSumaInteraccion.Size = New System.Drawing.Size(357, 21)
        Me.lblSumaInteraccion.TabIndex = 413
        Me.lblSumaInteraccion.Text = "Suma de Interacción a Flexocompresión de la columna"
        Me.lblSumaInteraccion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSumaInteraccion.Visible = False
        '
        'txtSuma4
        '
        Me.txtSuma4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuma4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSuma4.Location = New System.Drawing.Point(832, 580)
        Me.txtSuma4.Multiline = True
        Me.txtSuma4.Name = "txtSuma4"
        Me.txtSuma4.Size = New System.Drawing.Size(50, 21)
        Me.txtSuma4.TabIndex = 412
        Me.txtSuma4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSuma4.Visible = False
        '
        'pbxEjemplo
        '
        Me.pbxEjemplo.Image = CType(resources.GetObject("pbxEjemplo.Image"), System.Drawing.Image)
        Me.pbxEjemplo.Location = New System.Drawing.Point(20, 56)
        Me.pbxEjemplo.Name = "pbxEjemplo"
        Me.pbxEjemplo.Size = New System.Drawing.Size(419, 338)
        Me.pbxEjemplo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxEjemplo.TabIndex = 414
        Me.pbxEjemplo.TabStop = False
        Me.pbxEjemplo.Visible = False
        '
        'btnAdelante
        '
        Me.btnAdelante.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAdelante.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdelante.ForeColor = System.Drawing.Color.White
        Me.btnAdelante.Location = New System.Drawing.Point(905, 581)
        Me.btnAdelante.Name = "btnAdelante"
        Me.btnAdelante.Size = New System.Drawing.Size(70, 45)
        Me.btnAdelante.TabIndex = 415
        Me.btnAdelante.Text = "Adelante"
        Me.btnAdelante.UseVisualStyleBackColor = False
        Me.btnAdelante.Visible = False
        '
        'txtMxuoyInt
        '
        Me.txtMxuoyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMxuoyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMxuoyInt.Location = New System.Drawing.Point(300, 475)
        Me.txtMxuoyInt.Multiline = True
        Me.txtMxuoyInt.Name = "txtMxuoyInt"
        Me.txtMxuoyInt.Size = New System.Drawing.Size(56, 21)
        Me.txtMxuoyInt.TabIndex = 425
        Me.txtMxuoyInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMxuoyInt.Visible = False
        '
        'lblcmMxuoxInt
        '
        Me.lblcmMxuoxInt.BackColor = System.Drawing.Color.White
        Me.lblcmMxuoxInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMxuoxInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMxuoxInt.Location = New System.Drawing.Point(154, 475)
        Me.lblcmMxuoxInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMxuoxInt.Name = "lblcmMxuoxInt"
        Me.lblcmMxuoxInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMxuoxInt.TabIndex = 422
        Me.lblcmMxuoxInt.Text = "kN-m"
        Me.lblcmMxuoxInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMxuoxInt.Visible = False
        '
        'txtMxuoxInt
        '
        Me.txtMxuoxInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMxuoxInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMxuoxInt.Location = New System.Drawing.Point(97, 475)
        Me.txtMxuoxInt.Multiline = True
        Me.txtMxuoxInt.Name = "txtMxuoxInt"
        Me.txtMxuoxInt.Size = New System.Drawing.Size(56, 21)
        Me.txtMxuoxInt.TabIndex = 424
        Me.txtMxuoxInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMxuoxInt.Visible = False
        '
        'lblcmMxuoyInt
        '
        Me.lblcmMxuoyInt.BackColor = System.Drawing.Color.White
        Me.lblcmMxuoyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMxuoyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMxuoyInt.Location = New System.Drawing.Point(357, 475)
        Me.lblcmMxuoyInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMxuoyInt.Name = "lblcmMxuoyInt"
        Me.lblcmMxuoyInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMxuoyInt.TabIndex = 423
        Me.lblcmMxuoyInt.Text = "kN-m"
        Me.lblcmMxuoyInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMxuoyInt.Visible = False
        '
        'txtMxuoy
        '
        Me.txtMxuoy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMxuoy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMxuoy.Location = New System.Drawing.Point(300, 453)
        Me.txtMxuoy.Multiline = True
        Me.txtMxuoy.Name = "txtMxuoy"
        Me.txtMxuoy.Size = New System.Drawing.Size(56, 21)
        Me.txtMxuoy.TabIndex = 421
        Me.txtMxuoy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMxuoy.Visible = False
        '
        'lblcmMxuox
        '
        Me.lblcmMxuox.BackColor = System.Drawing.Color.White
        Me.lblcmMxuox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMxuox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMxuox.Location = New System.Drawing.Point(154, 453)
        Me.lblcmMxuox.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMxuox.Name = "lblcmMxuox"
        Me.lblcmMxuox.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMxuox.TabIndex = 417
        Me.lblcmMxuox.Text = "Ton-m"
        Me.lblcmMxuox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMxuox.Visible = False
        '
        'txtMxuox
        '
        Me.txtMxuox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMxuox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMxuox.Location = New System.Drawing.Point(97, 453)
        Me.txtMxuox.Multiline = True
        Me.txtMxuox.Name = "txtMxuox"
        Me.txtMxuox.Size = New System.Drawing.Size(56, 21)
        Me.txtMxuox.TabIndex = 420
        Me.txtMxuox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMxuox.Visible = False
        '
        'lblcmMxuoy
        '
        Me.lblcmMxuoy.BackColor = System.Drawing.Color.White
        Me.lblcmMxuoy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMxuoy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMxuoy.Location = New System.Drawing.Point(357, 453)
        Me.lblcmMxuoy.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMxuoy.Name = "lblcmMxuoy"
        Me.lblcmMxuoy.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMxuoy.TabIndex = 419
        Me.lblcmMxuoy.Text = "Ton-m"
        Me.lblcmMxuoy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMxuoy.Visible = False
        '
        'lblMxuox
        '
        Me.lblMxuox.BackColor = System.Drawing.Color.White
        Me.lblMxuox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMxuox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMxuox.Location = New System.Drawing.Point(44, 463)
        Me.lblMxuox.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMxuox.Name = "lblMxuox"
        Me.lblMxuox.Size = New System.Drawing.Size(50, 21)
        Me.lblMxuox.TabIndex = 416
        Me.lblMxuox.Text = "M*uox ="
        Me.lblMxuox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMxuox.Visible = False
        '
        'lblMxuoy
        '
        Me.lblMxuoy.BackColor = System.Drawing.Color.White
        Me.lblMxuoy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMxuoy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMxuoy.Location = New System.Drawing.Point(247, 463)
        Me.lblMxuoy.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMxuoy.Name = "lblMxuoy"
        Me.lblMxuoy.Size = New System.Drawing.Size(50, 21)
        Me.lblMxuoy.TabIndex = 418
        Me.lblMxuoy.Text = "M*uoy ="
        Me.lblMxuoy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMxuoy.Visible = False
        '
        'pbxEjemploSegundo
        '
        Me.pbxEjemploSegundo.Image = CType(resources.GetObject("pbxEjemploSegundo.Image"), System.Drawing.Image)
        Me.pbxEjemploSegundo.Location = New System.Drawing.Point(936, 12)
        Me.pbxEjemploSegundo.Name = "pbxEjemploSegundo"
        Me.pbxEjemploSegundo.Size = New System.Drawing.Size(10, 10)
        Me.pbxEjemploSegundo.TabIndex = 427
        Me.pbxEjemploSegundo.TabStop = False
        Me.pbxEjemploSegundo.Visible = False
        '
        'pbxEjemploPrimero
        '
        Me.pbxEjemploPrimero.Image = CType(resources.GetObject("pbxEjemploPrimero.Image"), System.Drawing.Image)
        Me.pbxEjemploPrimero.Location = New System.Drawing.Point(974, 12)
        Me.pbxEjemploPrimero.Name = "pbxEjemploPrimero"
        Me.pbxEjemploPrimero.Size = New System.Drawing.Size(10, 10)
        Me.pbxEjemploPrimero.TabIndex = 428
        Me.pbxEjemploPrimero.TabStop = False
        Me.pbxEjemploPrimero.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(3, 11)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(459, 35)
        Me.Label2.TabIndex = 429
        Me.Label2.Text = "Cálculo de la Suma de Interacción a Flexocompresión de la columna"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Visible = False
        '
        'lblCargasColumna
        '
        Me.lblCargasColumna.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCargasColumna.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCargasColumna.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCargasColumna.ForeColor = System.Drawing.Color.White
        Me.lblCargasColumna.Location = New System.Drawing.Point(81, 402)
        Me.lblCargasColumna.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblCargasColumna.Name = "lblCargasColumna"
        Me.lblCargasColumna.Size = New System.Drawing.Size(275, 35)
        Me.lblCargasColumna.TabIndex = 430
        Me.lblCargasColumna.Text = "Cargas en la columna completa"
        Me.lblCargasColumna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCargasColumna.Visible = False
        '
        'lblLetreroExtremos
        '
        Me.lblLetreroExtremos.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetreroExtremos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroExtremos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroExtremos.ForeColor = System.Drawing.Color.White
        Me.lblLetreroExtremos.Location = New System.Drawing.Point(454, 310)
        Me.lblLetreroExtremos.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblLetreroExtremos.Name = "lblLetreroExtremos"
        Me.lblLetreroExtremos.Size = New System.Drawing.Size(518, 35)
        Me.lblLetreroExtremos.TabIndex = 431
        Me.lblLetreroExtremos.Text = "Se calcula la Suma de Interacción en los extremos de la columna"
        Me.lblLetreroExtremos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroExtremos.Visible = False
        '
        'lblLetreroCompleta
        '
        Me.lblLetreroCompleta.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetreroCompleta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroCompleta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroCompleta.ForeColor = System.Drawing.Color.White
        Me.lblLetreroCompleta.Location = New System.Drawing.Point(15, 516)
        Me.lblLetreroCompleta.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblLetreroCompleta.Name = "lblLetreroCompleta"
        Me.lblLetreroCompleta.Size = New System.Drawing.Size(414, 35)
        Me.lblLetreroCompleta.TabIndex = 432
        Me.lblLetreroCompleta.Text = "Se calcula la Suma de Interacción en la columna completa"
        Me.lblLetreroCompleta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroCompleta.Visible = False
        '
        'lblLetreroDosCondiciones
        '
        Me.lblLetreroDosCondiciones.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetreroDosCondiciones.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroDosCondiciones.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroDosCondiciones.ForeColor = System.Drawing.Color.White
        Me.lblLetreroDosCondiciones.Location = New System.Drawing.Point(454, 364)
        Me.lblLetreroDosCondiciones.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblLetreroDosCondiciones.Name = "lblLetreroDosCondiciones"
        Me.lblLetreroDosCondiciones.Size = New System.Drawing.Size(518, 25)
        Me.lblLetreroDosCondiciones.TabIndex = 433
        Me.lblLetreroDosCondiciones.Text = "Se  calculan estas dos condiciones y se escoge la mayor de las dos"
        Me.lblLetreroDosCondiciones.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroDosCondiciones.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(469, 529)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(492, 35)
        Me.Label1.TabIndex = 434
        Me.Label1.Text = "Se  selecciona la mayor de las sumas de los extremos y de la columna completa"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'pbxTexto
        '
        Me.pbxTexto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTexto.Image = CType(resources.GetObject("pbxTexto.Image"), System.Drawing.Image)
        Me.pbxTexto.Location = New System.Drawing.Point(3, 56)
        Me.pbxTexto.Name = "pbxTexto"
        Me.pbxTexto.Size = New System.Drawing.Size(10, 10)
        Me.pbxTexto.TabIndex = 437
        Me.pbxTexto.TabStop = False
        Me.pbxTexto.Visible = False
        '
        'pbxTextoExtremos
        '
        Me.pbxTextoExtremos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTextoExtremos.Image = CType(resources.GetObject("pbxTextoExtremos.Image"), System.Drawing.Image)
        Me.pbxTextoExtremos.Location = New System.Drawing.Point(936, 36)
        Me.pbxTextoExtremos.Name = "pbxTextoExtremos"
        Me.pbxTextoExtremos.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoExtremos.TabIndex = 438
        Me.pbxTextoExtremos.TabStop = False
        Me.pbxTextoExtremos.Visible = False
        '
        'pbxTextoColumnaCompleta
        '
        Me.pbxTextoColumnaCompleta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxTextoColumnaCompleta.Image = CType(resources.GetObject("pbxTextoColumnaCompleta.Image"), System.Drawing.Image)
        Me.pbxTextoColumnaCompleta.Location = New System.Drawing.Point(974, 36)
        Me.pbxTextoColumnaCompleta.Name = "pbxTextoColumnaCompleta"
        Me.pbxTextoColumnaCompleta.Size = New System.Drawing.Size(10, 10)
        Me.pbxTextoColumnaCompleta.TabIndex = 439
        Me.pbxTextoColumnaCompleta.TabStop = False
        Me.pbxTextoColumnaCompleta.Visible = False
        '
        'frmFlexoxompresionNTC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(991, 640)
        Me.Controls.Add(Me.pbxTextoColumnaCompleta)
        Me.Controls.Add(Me.pbxTextoExtremos)
        Me.Controls.Add(Me.pbxTexto)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblLetreroDosCondiciones)
        Me.Controls.Add(Me.lblLetreroCompleta)
        Me.Controls.Add(Me.lblLetreroExtremos)
        Me.Controls.Add(Me.lblCargasColumna)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pbxEjemploPrimero)
        Me.Controls.Add(Me.pbxEjemploSegundo)
        Me.Controls.Add(Me.txtMxuoyInt)
        Me.Controls.Add(Me.lblcmMxuoxInt)
        Me.Controls.Add(Me.txtMxuoxInt)
        Me.Controls.Add(Me.lblcmMxuoyInt)
        Me.Controls.Add(Me.txtMxuoy)
        Me.Controls.Add(Me.lblcmMxuox)
        Me.Controls.Add(Me.txtMxuox)
        Me.Controls.Add(Me.lblcmMxuoy)
        Me.Controls.Add(Me.lblMxuox)
        Me.Controls.Add(Me.lblMxuoy)
        Me.Controls.Add(Me.btnAdelante)
        Me.Controls.Add(Me.pbxEjemplo)
        Me.Controls.Add(Me.lblSumaInteraccion)
        Me.Controls.Add(Me.txtSuma4)
        Me.Controls.Add(Me.lblLetreroSumaExtremos)
        Me.Controls.Add(Me.txtSumaExtremos)
        Me.Controls.Add(Me.lblLetreroSuma3)
        Me.Controls.Add(Me.txtSumaSin)
        Me.Controls.Add(Me.pbxSumaSin)
        Me.Controls.Add(Me.txtSuma2)
        Me.Controls.Add(Me.pbxSumaColumna)
        Me.Controls.Add(Me.txtSuma8506)
        Me.Controls.Add(Me.pbxSuma8506)
        Me.Controls.Add(Me.txtMrxInt)
        Me.Controls.Add(Me.lblcmMrxInt)
        Me.Controls.Add(Me.txtMryInt)
        Me.Controls.Add(Me.lblcmMryInt)
        Me.Controls.Add(Me.txtRcInt)
        Me.Controls.Add(Me.lblcmRcInt)
        Me.Controls.Add(Me.txtMuoyInt)
        Me.Controls.Add(Me.lblcmMuoxInt)
        Me.Controls.Add(Me.txtMuoxInt)
        Me.Controls.Add(Me.lblcmMuoyInt)
        Me.Controls.Add(Me.txtPuInt)
        Me.Controls.Add(Me.lblcmPuInt)
        Me.Controls.Add(Me.lblDisponibles)
        Me.Controls.Add(Me.lblResistencias)
        Me.Controls.Add(Me.lblRc)
        Me.Controls.Add(Me.lblMry)
        Me.Controls.Add(Me.txtRc)
        Me.Controls.Add(Me.lblMrx)
        Me.Controls.Add(Me.lblcmRc)
        Me.Controls.Add(Me.lblcmMry)
        Me.Controls.Add(Me.txtMry)
        Me.Controls.Add(Me.txtMrx)
        Me.Controls.Add(Me.lblcmMrx)
        Me.Controls.Add(Me.txtMuoy)
        Me.Controls.Add(Me.lblcmMuox)
        Me.Controls.Add(Me.txtMuox)
        Me.Controls.Add(Me.lblcmMuoy)
        Me.Controls.Add(Me.lblMuox)
        Me.Controls.Add(Me.lblMuoy)
        Me.Controls.Add(Me.lblPu)
        Me.Controls.Add(Me.txtPu)
        Me.Controls.Add(Me.lblcmPu)
        Me.Name = "frmFlexoxompresionNTC"
        Me.Text = "frmFlexoxompresionNTC"
        CType(Me.pbxSumaColumna, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSuma8506, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSumaSin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEjemplo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEjemploSegundo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEjemploPrimero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoExtremos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoColumnaCompleta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtMrxInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMrxInt As System.Windows.Forms.Label
    Friend WithEvents txtMryInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMryInt As System.Windows.Forms.Label
    Friend WithEvents txtRcInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmRcInt As System.Windows.Forms.Label
    Friend WithEvents txtMuoyInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMuoxInt As System.Windows.Forms.Label
    Friend WithEvents txtMuoxInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMuoyInt As System.Windows.Forms.Label
    Friend WithEvents txtPuInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPuInt As System.Windows.Forms.Label
    Friend WithEvents lblDisponibles As System.Windows.Forms.Label
    Friend WithEvents lblResistencias As System.Windows.Forms.Label
    Friend WithEvents lblRc As System.Windows.Forms.Label
    Friend WithEvents lblMry As System.Windows.Forms.Label
    Friend WithEvents txtRc As System.Windows.Forms.TextBox
    Friend WithEvents lblMrx As System.Windows.Forms.Label
    Friend WithEvents lblcmRc As System.Windows.Forms.Label
    Friend WithEvents lblcmMry As System.Windows.Forms.Label
    Friend WithEvents txtMry As System.Windows.Forms.TextBox
    Friend WithEvents txtMrx As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMrx As System.Windows.Forms.Label
    Friend WithEvents txtMuoy As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMuox As System.Windows.Forms.Label
    Friend WithEvents txtMuox As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMuoy As System.Windows.Forms.Label
    Friend WithEvents lblMuox As System.Windows.Forms.Label
    Friend WithEvents lblMuoy As System.Windows.Forms.Label
    Friend WithEvents lblPu As System.Windows.Forms.Label
    Friend WithEvents txtPu As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPu As System.Windows.Forms.Label
    Friend WithEvents txtSuma2 As System.Windows.Forms.TextBox
    Friend WithEvents pbxSumaColumna As System.Windows.Forms.PictureBox
    Friend WithEvents txtSuma8506 As System.Windows.Forms.TextBox
    Friend WithEvents pbxSuma8506 As System.Windows.Forms.PictureBox
    Friend WithEvents txtSumaSin As System.Windows.Forms.TextBox
    Friend WithEvents pbxSumaSin As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetreroSuma3 As System.Windows.Forms.Label
    Friend WithEvents lblLetreroSumaExtremos As System.Windows.Forms.Label
    Friend WithEvents txtSumaExtremos As System.Windows.Forms.TextBox
    Friend WithEvents lblSumaInteraccion As System.Windows.Forms.Label
    Friend WithEvents txtSuma4 As System.Windows.Forms.TextBox
    Friend WithEvents pbxEjemplo As System.Windows.Forms.PictureBox
    Friend WithEvents btnAdelante As System.Windows.Forms.Button
    Friend WithEvents txtMxuoyInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMxuoxInt As System.Windows.Forms.Label
    Friend WithEvents txtMxuoxInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMxuoyInt As System.Windows.Forms.Label
    Friend WithEvents txtMxuoy As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMxuox As System.Windows.Forms.Label
    Friend WithEvents txtMxuox As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMxuoy As System.Windows.Forms.Label
    Friend WithEvents lblMxuox As System.Windows.Forms.Label
    Friend WithEvents lblMxuoy As System.Windows.Forms.Label
    Friend WithEvents pbxEjemploSegundo As System.Windows.Forms.PictureBox
    Friend WithEvents pbxEjemploPrimero As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblCargasColumna As System.Windows.Forms.Label
    Friend WithEvents lblLetreroExtremos As System.Windows.Forms.Label
    Friend WithEvents lblLetreroCompleta As System.Windows.Forms.Label
    Friend WithEvents lblLetreroDosCondiciones As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pbxTexto As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoExtremos As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoColumnaCompleta As System.Windows.Forms.PictureBox
End Class

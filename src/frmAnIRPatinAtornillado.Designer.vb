<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnIRPatinAtornillado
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAnIRPatinAtornillado))
        Me.lblcmFuInt = New System.Windows.Forms.Label()
        Me.txtFuInt = New System.Windows.Forms.TextBox()
        Me.lblcmFyInt = New System.Windows.Forms.Label()
        Me.txtFyInt = New System.Windows.Forms.TextBox()
        Me.lblPrMaxima = New System.Windows.Forms.Label()
        Me.lblResitenciaFluencia = New System.Windows.Forms.Label()
        Me.lblAreaNetaEfectiva = New System.Windows.Forms.Label()
        Me.lblLetreroAreas = New System.Windows.Forms.Label()
        Me.lblLetrerona = New System.Windows.Forms.Label()
        Me.lblcmRtInt = New System.Windows.Forms.Label()
        Me.txtRtInt = New System.Windows.Forms.TextBox()
        Me.lblcmRuInt = New System.Windows.Forms.Label()
        Me.txtRuInt = New System.Windows.Forms.TextBox()
        Me.lblcmRyInt = New System.Windows.Forms.Label()
        Me.txtRyInt = New System.Windows.Forms.TextBox()
        Me.lblcmX = New System.Windows.Forms.Label()
        Me.lblAa = New System.Windows.Forms.Label()
        Me.txtNombre = New System.Windows.Forms.TextBox()
        Me.lblcmRu = New System.Windows.Forms.Label()
        Me.lblAn = New System.Windows.Forms.Label()
        Me.pbxAn = New System.Windows.Forms.PictureBox()
        Me.txtAn = New System.Windows.Forms.TextBox()
        Me.lblcmAn = New System.Windows.Forms.Label()
        Me.lblExplicaU = New System.Windows.Forms.Label()
        Me.txtX = New System.Windows.Forms.TextBox()
        Me.lblU = New System.Windows.Forms.Label()
        Me.txtU = New System.Windows.Forms.TextBox()
        Me.lblU2MayorU1 = New System.Windows.Forms.Label()
        Me.lblcmAe = New System.Windows.Forms.Label()
        Me.txtAe = New System.Windows.Forms.TextBox()
        Me.pbxAe = New System.Windows.Forms.PictureBox()
        Me.lblLetreronh = New System.Windows.Forms.Label()
        Me.lblU1 = New System.Windows.Forms.Label()
        Me.txtU1 = New System.Windows.Forms.TextBox()
        Me.pbxU1 = New System.Windows.Forms.PictureBox()
        Me.lblcmAa = New System.Windows.Forms.Label()
        Me.txtAa = New System.Windows.Forms.TextBox()
        Me.pbxAa = New System.Windows.Forms.PictureBox()
        Me.lblcmAp = New System.Windows.Forms.Label()
        Me.txtAp = New System.Windows.Forms.TextBox()
        Me.pbxAp = New System.Windows.Forms.PictureBox()
        Me.lblLetreroAreaPatin = New System.Windows.Forms.Label()
        Me.txtL = New System.Windows.Forms.TextBox()
        Me.lblcmL = New System.Windows.Forms.Label()
        Me.lblL = New System.Windows.Forms.Label()
        Me.lblLetreroL = New System.Windows.Forms.Label()
        Me.txtnh = New System.Windows.Forms.TextBox()
        Me.lblnh = New System.Windows.Forms.Label()
        Me.txth = New System.Windows.Forms.TextBox()
        Me.lblcmh = New System.Windows.Forms.Label()
        Me.lblh = New System.Windows.Forms.Label()
        Me.lblX = New System.Windows.Forms.Label()
        Me.btnAdelante = New System.Windows.Forms.Button()
        Me.pbxX = New System.Windows.Forms.PictureBox()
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
        Me.txtn = New System.Windows.Forms.TextBox()
        Me.lbln = New System.Windows.Forms.Label()
        Me.txtAg = New System.Windows.Forms.TextBox()
        Me.txtDh = New System.Windows.Forms.TextBox()
        Me.lblcmDh = New System.Windows.Forms.Label()
        Me.pbxDh = New System.Windows.Forms.PictureBox()
        Me.lblLetreroDiametro = New System.Windows.Forms.Label()
        Me.txtta = New System.Windows.Forms.TextBox()
        Me.lblcmta = New System.Windows.Forms.Label()
        Me.lblta = New System.Windows.Forms.Label()
        Me.lblLetreroDatos = New System.Windows.Forms.Label()
        Me.lblcmRt = New System.Windows.Forms.Label()
        Me.txtRt = New System.Windows.Forms.TextBox()
        Me.lblRt = New System.Windows.Forms.Label()
        Me.txtRu = New System.Windows.Forms.TextBox()
        Me.pbxRu = New System.Windows.Forms.PictureBox()
        Me.lblResisFu = New System.Windows.Forms.Label()
        Me.lblcmRy = New System.Windows.Forms.Label()
        Me.txtRy = New System.Windows.Forms.TextBox()
        Me.pbxRy = New System.Windows.Forms.PictureBox()
        Me.pbxImagen = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt23d = New System.Windows.Forms.TextBox()
        Me.lbl23d = New System.Windows.Forms.Label()
        Me.lblnhMayor = New System.Windows.Forms.Label()
        Me.lblnhMenor = New System.Windows.Forms.Label()
        Me.lblU2Menor = New System.Windows.Forms.Label()
        Me.txtU2Menor = New System.Windows.Forms.TextBox()
        Me.lblU2Mayor = New System.Windows.Forms.Label()
        Me.pbxbpMenor = New System.Windows.Forms.PictureBox()
        Me.txtU2Mayor = New System.Windows.Forms.TextBox()
        Me.pbxbpMayor = New System.Windows.Forms.PictureBox()
        Me.lblDt = New System.Windows.Forms.Label()
        CType(Me.pbxAn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxU1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxDh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxRu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxRy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxbpMenor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxbpMayor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblcmFuInt
        '
        Me.lblcmFuInt.BackColor = System.Drawing.Color.White
        Me.lblcmFuInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFuInt.Location = New System.Drawing.Point(921, 113)
        Me.lblcmFuInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFuInt.Name = "lblcmFuInt"
        Me.lblcmFuInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFuInt.TabIndex = 435
        Me.lblcmFuInt.Text = "MPa"
        Me.lblcmFuInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFuInt
        '
        Me.txtFuInt.BackColor = System.Drawing.Color.White
        Me.txtFuInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFuInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFuInt.Location = New System.Drawing.Point(874, 113)
        Me.txtFuInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFuInt.Name = "txtFuInt"
        Me.txtFuInt.ReadOnly = True
        Me.txtFuInt.Size = New System.Drawing.Size(46, 21)
        Me.txtFuInt.TabIndex = 434
        Me.txtFuInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmFyInt
        '
        Me.lblcmFyInt.BackColor = System.Drawing.Color.White
        Me.lblcmFyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFyInt.Location = New System.Drawing.Point(771, 113)
        Me.lblcmFyInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFyInt.Name = "lblcmFyInt"
        Me.lblcmFyInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFyInt.TabIndex = 433
        Me.lblcmFyInt.Text = "MPa"
        Me.lblcmFyInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFyInt
        '
        Me.txtFyInt.BackColor = System.Drawing.Color.White
        Me.txtFyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFyInt.Location = New System.Drawing.Point(724, 113)
        Me.txtFyInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFyInt.Name = "txtFyInt"
        Me.txtFyInt.ReadOnly = True
        Me.txtFyInt.Size = New System.Drawing.Size(46, 21)
        Me.txtFyInt.TabIndex = 432
        Me.txtFyInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPrMaxima
        '
        Me.lblPrMaxima.BackColor = System.Drawing.Color.White
        Me.lblPrMaxima.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrMaxima.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrMaxima.Location = New System.Drawing.Point(692, 613)
        Me.lblPrMaxima.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPrMaxima.Name = "lblPrMaxima"
        Me.lblPrMaxima.Size = New System.Drawing.Size(80, 24)
        Me.lblPrMaxima.TabIndex = 431
        Me.lblPrMaxima.Text = "Pr Máxima ="
        Me.lblPrMaxima.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPrMaxima.Visible = False
        '
        'lblResitenciaFluencia
        '
        Me.lblResitenciaFluencia.BackColor = System.Drawing.Color.Red
        Me.lblResitenciaFluencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResitenciaFluencia.ForeColor = System.Drawing.Color.White
        Me.lblResitenciaFluencia.Location = New System.Drawing.Point(37, 597)
        Me.lblResitenciaFluencia.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblResitenciaFluencia.Name = "lblResitenciaFluencia"
        Me.lblResitenciaFluencia.Size = New System.Drawing.Size(200, 40)
        Me.lblResitenciaFluencia.TabIndex = 430
        Me.lblResitenciaFluencia.Text = "Resistencia de diseño a la falla por Fluencia en el área total"
        Me.lblResitenciaFluencia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResitenciaFluencia.Visible = False
        '
        'lblAreaNetaEfectiva
        '
        Me.lblAreaNetaEfectiva.BackColor = System.Drawing.Color.Green
        Me.lblAreaNetaEfectiva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAreaNetaEfectiva.ForeColor = System.Drawing.Color.White
        Me.lblAreaNetaEfectiva.Location = New System.Drawing.Point(307, 546)
        Me.lblAreaNetaEfectiva.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblAreaNetaEfectiva.Name = "lblAreaNetaEfectiva"
        Me.lblAreaNetaEfectiva.Size = New System.Drawing.Size(125, 24)
        Me.lblAreaNetaEfectiva.TabIndex = 429
        Me.lblAreaNetaEfectiva.Text = "Area Neta Efectiva"
        Me.lblAreaNetaEfectiva.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAreaNetaEfectiva.Visible = False
        '
        'lblLetreroAreas
        '
        Me.lblLetreroAreas.BackColor = System.Drawing.Color.Green
        Me.lblLetreroAreas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroAreas.ForeColor = System.Drawing.Color.White
        Me.lblLetreroAreas.Location = New System.Drawing.Point(528, 308)
        Me.lblLetreroAreas.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroAreas.Name = "lblLetreroAreas"
        Me.lblLetreroAreas.Size = New System.Drawing.Size(207, 37)
        Me.lblLetreroAreas.TabIndex = 428
        Me.lblLetreroAreas.Text = "Se calculan el área del patín y del alma que transmiten la carga"
        Me.lblLetreroAreas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroAreas.Visible = False
        '
        'lblLetrerona
        '
        Me.lblLetrerona.BackColor = System.Drawing.Color.Green
        Me.lblLetrerona.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetrerona.ForeColor = System.Drawing.Color.White
        Me.lblLetrerona.Location = New System.Drawing.Point(494, 224)
        Me.lblLetrerona.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetrerona.Name = "lblLetrerona"
        Me.lblLetrerona.Size = New System.Drawing.Size(246, 37)
        Me.lblLetrerona.TabIndex = 427
        Me.lblLetrerona.Text = "Con el número de tornillos en la línea de falla vertical, se calcula el área neta"
        Me.lblLetrerona.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetrerona.Visible = False
        '
        'lblcmRtInt
        '
        Me.lblcmRtInt.BackColor = System.Drawing.Color.White
        Me.lblcmRtInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRtInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRtInt.Location = New System.Drawing.Point(839, 626)
        Me.lblcmRtInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRtInt.Name = "lblcmRtInt"
        Me.lblcmRtInt.Size = New System.Drawing.Size(30, 21)
        Me.lblcmRtInt.TabIndex = 426
        Me.lblcmRtInt.Text = "kN"
        Me.lblcmRtInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRtInt.Visible = False
        '
        'txtRtInt
        '
        Me.txtRtInt.BackColor = System.Drawing.Color.White
        Me.txtRtInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRtInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRtInt.Location = New System.Drawing.Point(775, 626)
        Me.txtRtInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRtInt.Name = "txtRtInt"
        Me.txtRtInt.ReadOnly = True
        Me.txtRtInt.Size = New System.Drawing.Size(63, 21)
        Me.txtRtInt.TabIndex = 425
        Me.txtRtInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRtInt.Visible = False
        '
        'lblcmRuInt
        '
        Me.lblcmRuInt.BackColor = System.Drawing.Color.White
        Me.lblcmRuInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRuInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRuInt.Location = New System.Drawing.Point(1013, 562)
        Me.lblcmRuInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRuInt.Name = "lblcmRuInt"
        Me.lblcmRuInt.Size = New System.Drawing.Size(29, 21)
        Me.lblcmRuInt.TabIndex = 424
        Me.lblcmRuInt.Text = "kN"
        Me.lblcmRuInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRuInt.Visible = False
        '
        'txtRuInt
        '
        Me.txtRuInt.BackColor = System.Drawing.Color.White
        Me.txtRuInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRuInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRuInt.Location = New System.Drawing.Point(949, 562)
        Me.txtRuInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRuInt.Name = "txtRuInt"
        Me.txtRuInt.ReadOnly = True
        Me.txtRuInt.Size = New System.Drawing.Size(63, 21)
        Me.txtRuInt.TabIndex = 423
        Me.txtRuInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRuInt.Visible = False
        '
        'lblcmRyInt
        '
        Me.lblcmRyInt.BackColor = System.Drawing.Color.White
        Me.lblcmRyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRyInt.Location = New System.Drawing.Point(403, 620)
        Me.lblcmRyInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRyInt.Name = "lblcmRyInt"
        Me.lblcmRyInt.Size = New System.Drawing.Size(29, 21)
        Me.lblcmRyInt.TabIndex = 422
        Me.lblcmRyInt.Text = "kN"
        Me.lblcmRyInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRyInt.Visible = False
        '
        'txtRyInt
        '
        Me.txtRyInt.BackColor = System.Drawing.Color.White
        Me.txtRyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRyInt.Location = New System.Drawing.Point(339, 620)
        Me.txtRyInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRyInt.Name = "txtRyInt"
        Me.txtRyInt.ReadOnly = True
        Me.txtRyInt.Size = New System.Drawing.Size(63, 21)
        Me.txtRyInt.TabIndex = 421
        Me.txtRyInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRyInt.Visible = False
        '
        'lblcmX
        '
        Me.lblcmX.BackColor = System.Drawing.Color.White
        Me.lblcmX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmX.Location = New System.Drawing.Point(464, 397)
        Me.lblcmX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmX.Name = "lblcmX"
        Me.lblcmX.Size = New System.Drawing.Size(29, 21)
        Me.lblcmX.TabIndex = 420
        Me.lblcmX.Text = "cm"
        Me.lblcmX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmX.Visible = False
        '
        'lblAa
        '
        Me.lblAa.BackColor = System.Drawing.Color.Green
        Me.lblAa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAa.ForeColor = System.Drawing.Color.White
        Me.lblAa.Location = New System.Drawing.Point(768, 343)
        Me.lblAa.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblAa.Name = "lblAa"
        Me.lblAa.Size = New System.Drawing.Size(100, 21)
        Me.lblAa.TabIndex = 419
        Me.lblAa.Text = "Area del alma"
        Me.lblAa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAa.Visible = False
        '
        'txtNombre
        '
        Me.txtNombre.BackColor = System.Drawing.Color.Yellow
        Me.txtNombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombre.Location = New System.Drawing.Point(491, 59)
        Me.txtNombre.Margin = New System.Windows.Forms.Padding(2)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.ReadOnly = True
        Me.txtNombre.Size = New System.Drawing.Size(101, 21)
        Me.txtNombre.TabIndex = 418
        Me.txtNombre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmRu
        '
        Me.lblcmRu.BackColor = System.Drawing.Color.White
        Me.lblcmRu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRu.Location = New System.Drawing.Point(1013, 539)
        Me.lblcmRu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRu.Name = "lblcmRu"
        Me.lblcmRu.Size = New System.Drawing.Size(29, 21)
        Me.lblcmRu.TabIndex = 417
        Me.lblcmRu.Text = "Ton"
        Me.lblcmRu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRu.Visible = False
        '
        'lblAn
        '
        Me.lblAn.BackColor = System.Drawing.Color.Green
        Me.lblAn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAn.ForeColor = System.Drawing.Color.White
        Me.lblAn.Location = New System.Drawing.Point(894, 194)
        Me.lblAn.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblAn.Name = "lblAn"
        Me.lblAn.Size = New System.Drawing.Size(107, 24)
        Me.lblAn.TabIndex = 416
        Me.lblAn.Text = "Area Neta"
        Me.lblAn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAn.Visible = False
        '
        'pbxAn
        '
        Me.pbxAn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAn.Image = CType(resources.GetObject("pbxAn.Image"), System.Drawing.Image)
        Me.pbxAn.Location = New System.Drawing.Point(823, 226)
        Me.pbxAn.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxAn.Name = "pbxAn"
        Me.pbxAn.Size = New System.Drawing.Size(134, 30)
        Me.pbxAn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxAn.TabIndex = 415
        Me.pbxAn.TabStop = False
        Me.pbxAn.Visible = False
        '
        'txtAn
        '
        Me.txtAn.BackColor = System.Drawing.Color.White
        Me.txtAn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAn.Location = New System.Drawing.Point(958, 231)
        Me.txtAn.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAn.Name = "txtAn"
        Me.txtAn.ReadOnly = True
        Me.txtAn.Size = New System.Drawing.Size(48, 21)
        Me.txtAn.TabIndex = 414
        Me.txtAn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAn.Visible = False
        '
        'lblcmAn
        '
        Me.lblcmAn.BackColor = System.Drawing.Color.White
        Me.lblcmAn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmAn.Location = New System.Drawing.Point(1007, 231)
        Me.lblcmAn.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmAn.Name = "lblcmAn"
        Me.lblcmAn.Size = New System.Drawing.Size(40, 21)
        Me.lblcmAn.TabIndex = 413
        Me.lblcmAn.Text = "cm2"
        Me.lblcmAn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmAn.Visible = False
        '
        'lblExplicaU
        '
        Me.lblExplicaU.BackColor = System.Drawing.Color.Green
        Me.lblExplicaU.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExplicaU.ForeColor = System.Drawing.Color.White
        Me.lblExplicaU.Location = New System.Drawing.Point(725, 393)
        Me.lblExplicaU.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblExplicaU.Name = "lblExplicaU"
        Me.lblExplicaU.Size = New System.Drawing.Size(322, 40)
        Me.lblExplicaU.TabIndex = 412
        Me.lblExplicaU.Text = "Si el número de líneas de tornillos es mayor a 3, se calcula U2 y U toma el valor " & _
    "mayor de U1 y U2"
        Me.lblExplicaU.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblExplicaU.Visible = False
        '
        'txtX
        '
        Me.txtX.BackColor = System.Drawing.Color.White
        Me.txtX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX.Location = New System.Drawing.Point(428, 397)
        Me.txtX.Margin = New System.Windows.Forms.Padding(2)
        Me.txtX.Name = "txtX"
        Me.txtX.ReadOnly = True
        Me.txtX.Size = New System.Drawing.Size(35, 21)
        Me.txtX.TabIndex = 411
        Me.txtX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtX.Visible = False
        '
        'lblU
        '
        Me.lblU.BackColor = System.Drawing.Color.White
        Me.lblU.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU.Location = New System.Drawing.Point(131, 552)
        Me.lblU.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblU.Name = "lblU"
        Me.lblU.Size = New System.Drawing.Size(64, 21)
        Me.lblU.TabIndex = 410
        Me.lblU.Text = "U = U1 ="
        Me.lblU.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblU.Visible = False
        '
        'txtU
        '
        Me.txtU.BackColor = System.Drawing.Color.White
        Me.txtU.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU.Location = New System.Drawing.Point(197, 552)
        Me.txtU.Margin = New System.Windows.Forms.Padding(2)
        Me.txtU.Name = "txtU"
        Me.txtU.ReadOnly = True
        Me.txtU.Size = New System.Drawing.Size(35, 21)
        Me.txtU.TabIndex = 409
        Me.txtU.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtU.Visible = False
        '
        'lblU2MayorU1
        '
        Me.lblU2MayorU1.BackColor = System.Drawing.Color.White
        Me.lblU2MayorU1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblU2MayorU1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU2MayorU1.Location = New System.Drawing.Point(40, 552)
        Me.lblU2MayorU1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblU2MayorU1.Name = "lblU2MayorU1"
        Me.lblU2MayorU1.Size = New System.Drawing.Size(70, 21)
        Me.lblU2MayorU1.TabIndex = 408
        Me.lblU2MayorU1.Text = "U2 > U1"
        Me.lblU2MayorU1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblU2MayorU1.Visible = False
        '
        'lblcmAe
        '
        Me.lblcmAe.BackColor = System.Drawing.Color.White
        Me.lblcmAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmAe.Location = New System.Drawing.Point(552, 547)
        Me.lblcmAe.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmAe.Name = "lblcmAe"
        Me.lblcmAe.Size = New System.Drawing.Size(40, 21)
        Me.lblcmAe.TabIndex = 406
        Me.lblcmAe.Text = "cm2"
        Me.lblcmAe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmAe.Visible = False
        '
        'txtAe
        '
        Me.txtAe.BackColor = System.Drawing.Color.White
        Me.txtAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAe.Location = New System.Drawing.Point(503, 547)
        Me.txtAe.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAe.Name = "txtAe"
        Me.txtAe.ReadOnly = True
        Me.txtAe.Size = New System.Drawing.Size(48, 21)
        Me.txtAe.TabIndex = 405
        Me.txtAe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAe.Visible = False
        '
        'pbxAe
        '
        Me.pbxAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAe.Image = CType(resources.GetObject("pbxAe.Image"), System.Drawing.Image)
        Me.pbxAe.Location = New System.Drawing.Point(436, 542)
        Me.pbxAe.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxAe.Name = "pbxAe"
        Me.pbxAe.Size = New System.Drawing.Size(66, 31)
        Me.pbxAe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxAe.TabIndex = 404
        Me.pbxAe.TabStop = False
        Me.pbxAe.Visible = False
        '
        'lblLetreronh
        '
        Me.lblLetreronh.BackColor = System.Drawing.Color.Green
        Me.lblLetreronh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreronh.ForeColor = System.Drawing.Color.White
        Me.lblLetreronh.Location = New System.Drawing.Point(516, 393)
        Me.lblLetreronh.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreronh.Name = "lblLetreronh"
        Me.lblLetreronh.Size = New System.Drawing.Size(99, 40)
        Me.lblLetreronh.TabIndex = 403
        Me.lblLetreronh.Text = "Número de líneas de falla"
        Me.lblLetreronh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreronh.Visible = False
        '
        'lblU1
        '
        Me.lblU1.BackColor = System.Drawing.Color.Green
        Me.lblU1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU1.ForeColor = System.Drawing.Color.White
        Me.lblU1.Location = New System.Drawing.Point(250, 467)
        Me.lblU1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblU1.Name = "lblU1"
        Me.lblU1.Size = New System.Drawing.Size(125, 40)
        Me.lblU1.TabIndex = 401
        Me.lblU1.Text = "Con el valor de X y de L se calcula U1"
        Me.lblU1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblU1.Visible = False
        '
        'txtU1
        '
        Me.txtU1.BackColor = System.Drawing.Color.White
        Me.txtU1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtU1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU1.Location = New System.Drawing.Point(458, 477)
        Me.txtU1.Margin = New System.Windows.Forms.Padding(2)
        Me.txtU1.Name = "txtU1"
        Me.txtU1.ReadOnly = True
        Me.txtU1.Size = New System.Drawing.Size(35, 21)
        Me.txtU1.TabIndex = 399
        Me.txtU1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtU1.Visible = False
        '
        'pbxU1
        '
        Me.pbxU1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxU1.Image = CType(resources.GetObject("pbxU1.Image"), System.Drawing.Image)
        Me.pbxU1.Location = New System.Drawing.Point(381, 466)
        Me.pbxU1.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxU1.Name = "pbxU1"
        Me.pbxU1.Size = New System.Drawing.Size(73, 44)
        Me.pbxU1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxU1.TabIndex = 398
        Me.pbxU1.TabStop = False
        Me.pbxU1.Visible = False
        '
        'lblcmAa
        '
        Me.lblcmAa.BackColor = System.Drawing.Color.White
        Me.lblcmAa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmAa.Location = New System.Drawing.Point(1009, 343)
        Me.lblcmAa.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmAa.Name = "lblcmAa"
        Me.lblcmAa.Size = New System.Drawing.Size(40, 21)
        Me.lblcmAa.TabIndex = 397
        Me.lblcmAa.Text = "cm2"
        Me.lblcmAa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmAa.Visible = False
        '
        'txtAa
        '
        Me.txtAa.BackColor = System.Drawing.Color.White
        Me.txtAa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAa.Location = New System.Drawing.Point(959, 343)
        Me.txtAa.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAa.Name = "txtAa"
        Me.txtAa.ReadOnly = True
        Me.txtAa.Size = New System.Drawing.Size(48, 21)
        Me.txtAa.TabIndex = 396
        Me.txtAa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAa.Visible = False
        '
        'pbxAa
        '
        Me.pbxAa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAa.Image = CType(resources.GetObject("pbxAa.Image"), System.Drawing.Image)
        Me.pbxAa.Location = New System.Drawing.Point(873, 338)
        Me.pbxAa.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxAa.Name = "pbxAa"
        Me.pbxAa.Size = New System.Drawing.Size(83, 31)
        Me.pbxAa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxAa.TabIndex = 395
        Me.pbxAa.TabStop = False
        Me.pbxAa.Visible = False
        '
        'lblcmAp
        '
        Me.lblcmAp.BackColor = System.Drawing.Color.White
        Me.lblcmAp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmAp.Location = New System.Drawing.Point(995, 289)
        Me.lblcmAp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmAp.Name = "lblcmAp"
        Me.lblcmAp.Size = New System.Drawing.Size(40, 21)
        Me.lblcmAp.TabIndex = 394
        Me.lblcmAp.Text = "cm2"
        Me.lblcmAp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmAp.Visible = False
        '
        'txtAp
        '
        Me.txtAp.BackColor = System.Drawing.Color.White
        Me.txtAp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAp.Location = New System.Drawing.Point(946, 289)
        Me.txtAp.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAp.Name = "txtAp"
        Me.txtAp.ReadOnly = True
        Me.txtAp.Size = New System.Drawing.Size(48, 21)
        Me.txtAp.TabIndex = 393
        Me.txtAp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAp.Visible = False
        '
        'pbxAp
        '
        Me.pbxAp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAp.Image = CType(resources.GetObject("pbxAp.Image"), System.Drawing.Image)
        Me.pbxAp.Location = New System.Drawing.Point(879, 284)
        Me.pbxAp.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxAp.Name = "pbxAp"
        Me.pbxAp.Size = New System.Drawing.Size(64, 30)
        Me.pbxAp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxAp.TabIndex = 392
        Me.pbxAp.TabStop = False
        Me.pbxAp.Visible = False
        '
        'lblLetreroAreaPatin
        '
        Me.lblLetreroAreaPatin.BackColor = System.Drawing.Color.Green
        Me.lblLetreroAreaPatin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroAreaPatin.ForeColor = System.Drawing.Color.White
        Me.lblLetreroAreaPatin.Location = New System.Drawing.Point(779, 290)
        Me.lblLetreroAreaPatin.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroAreaPatin.Name = "lblLetreroAreaPatin"
        Me.lblLetreroAreaPatin.Size = New System.Drawing.Size(96, 21)
        Me.lblLetreroAreaPatin.TabIndex = 391
        Me.lblLetreroAreaPatin.Text = "Area del patín"
        Me.lblLetreroAreaPatin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroAreaPatin.Visible = False
        '
        'txtL
        '
        Me.txtL.BackColor = System.Drawing.Color.White
        Me.txtL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtL.Location = New System.Drawing.Point(170, 480)
        Me.txtL.Margin = New System.Windows.Forms.Padding(2)
        Me.txtL.Name = "txtL"
        Me.txtL.Size = New System.Drawing.Size(40, 21)
        Me.txtL.TabIndex = 388
        Me.txtL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtL.Visible = False
        '
        'lblcmL
        '
        Me.lblcmL.BackColor = System.Drawing.Color.White
        Me.lblcmL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmL.Location = New System.Drawing.Point(211, 480)
        Me.lblcmL.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmL.Name = "lblcmL"
        Me.lblcmL.Size = New System.Drawing.Size(29, 21)
        Me.lblcmL.TabIndex = 390
        Me.lblcmL.Text = "cm"
        Me.lblcmL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmL.Visible = False
        '
        'lblL
        '
        Me.lblL.BackColor = System.Drawing.Color.White
        Me.lblL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL.Location = New System.Drawing.Point(134, 480)
        Me.lblL.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblL.Name = "lblL"
        Me.lblL.Size = New System.Drawing.Size(35, 21)
        Me.lblL.TabIndex = 389
        Me.lblL.Text = "L ="
        Me.lblL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblL.Visible = False
        '
        'lblLetreroL
        '
        Me.lblLetreroL.BackColor = System.Drawing.Color.Green
        Me.lblLetreroL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroL.ForeColor = System.Drawing.Color.White
        Me.lblLetreroL.Location = New System.Drawing.Point(12, 472)
        Me.lblLetreroL.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroL.Name = "lblLetreroL"
        Me.lblLetreroL.Size = New System.Drawing.Size(116, 35)
        Me.lblLetreroL.TabIndex = 387
        Me.lblLetreroL.Text = "Longitud entre tornillos extremos"
        Me.lblLetreroL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroL.Visible = False
        '
        'txtnh
        '
        Me.txtnh.BackColor = System.Drawing.Color.White
        Me.txtnh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtnh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnh.Location = New System.Drawing.Point(657, 403)
        Me.txtnh.Margin = New System.Windows.Forms.Padding(2)
        Me.txtnh.Name = "txtnh"
        Me.txtnh.Size = New System.Drawing.Size(44, 21)
        Me.txtnh.TabIndex = 385
        Me.txtnh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtnh.Visible = False
        '
        'lblnh
        '
        Me.lblnh.BackColor = System.Drawing.Color.White
        Me.lblnh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblnh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnh.Location = New System.Drawing.Point(621, 403)
        Me.lblnh.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblnh.Name = "lblnh"
        Me.lblnh.Size = New System.Drawing.Size(35, 21)
        Me.lblnh.TabIndex = 386
        Me.lblnh.Text = "nh ="
        Me.lblnh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblnh.Visible = False
        '
        'txth
        '
        Me.txth.BackColor = System.Drawing.Color.White
        Me.txth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txth.Location = New System.Drawing.Point(862, 59)
        Me.txth.Margin = New System.Windows.Forms.Padding(2)
        Me.txth.Name = "txth"
        Me.txth.ReadOnly = True
        Me.txth.Size = New System.Drawing.Size(48, 21)
        Me.txth.TabIndex = 382
        Me.txth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmh
        '
        Me.lblcmh.BackColor = System.Drawing.Color.White
        Me.lblcmh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmh.Location = New System.Drawing.Point(912, 59)
        Me.lblcmh.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmh.Name = "lblcmh"
        Me.lblcmh.Size = New System.Drawing.Size(29, 21)
        Me.lblcmh.TabIndex = 384
        Me.lblcmh.Text = "cm"
        Me.lblcmh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblh
        '
        Me.lblh.BackColor = System.Drawing.Color.White
        Me.lblh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblh.Location = New System.Drawing.Point(825, 59)
        Me.lblh.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblh.Name = "lblh"
        Me.lblh.Size = New System.Drawing.Size(35, 21)
        Me.lblh.TabIndex = 383
        Me.lblh.Text = "h"
        Me.lblh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblX
        '
        Me.lblX.BackColor = System.Drawing.Color.Green
        Me.lblX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblX.ForeColor = System.Drawing.Color.White
        Me.lblX.Location = New System.Drawing.Point(7, 380)
        Me.lblX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblX.Name = "lblX"
        Me.lblX.Size = New System.Drawing.Size(230, 47)
        Me.lblX.TabIndex = 381
        Me.lblX.Text = "Conocidas las áreas del patín y del alma se cálcula el valor de X del C.G."
        Me.lblX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblX.Visible = False
        '
        'btnAdelante
        '
        Me.btnAdelante.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAdelante.ForeColor = System.Drawing.Color.White
        Me.btnAdelante.Location = New System.Drawing.Point(941, 614)
        Me.btnAdelante.Name = "btnAdelante"
        Me.btnAdelante.Size = New System.Drawing.Size(75, 43)
        Me.btnAdelante.TabIndex = 380
        Me.btnAdelante.Text = "Adelante"
        Me.btnAdelante.UseVisualStyleBackColor = False
        '
        'pbxX
        '
        Me.pbxX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxX.Image = CType(resources.GetObject("pbxX.Image"), System.Drawing.Image)
        Me.pbxX.Location = New System.Drawing.Point(242, 368)
        Me.pbxX.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxX.Name = "pbxX"
        Me.pbxX.Size = New System.Drawing.Size(184, 73)
        Me.pbxX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxX.TabIndex = 379
        Me.pbxX.TabStop = False
        Me.pbxX.Visible = False
        '
        'txttp
        '
        Me.txttp.BackColor = System.Drawing.Color.White
        Me.txttp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttp.Location = New System.Drawing.Point(754, 59)
        Me.txttp.Margin = New System.Windows.Forms.Padding(2)
        Me.txttp.Name = "txttp"
        Me.txttp.ReadOnly = True
        Me.txttp.Size = New System.Drawing.Size(32, 21)
        Me.txttp.TabIndex = 353
        Me.txttp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmtp
        '
        Me.lblcmtp.BackColor = System.Drawing.Color.White
        Me.lblcmtp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmtp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmtp.Location = New System.Drawing.Point(788, 59)
        Me.lblcmtp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmtp.Name = "lblcmtp"
        Me.lblcmtp.Size = New System.Drawing.Size(29, 21)
        Me.lblcmtp.TabIndex = 378
        Me.lblcmtp.Text = "cm"
        Me.lblcmtp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltp
        '
        Me.lbltp.BackColor = System.Drawing.Color.White
        Me.lbltp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltp.Location = New System.Drawing.Point(717, 59)
        Me.lbltp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbltp.Name = "lbltp"
        Me.lbltp.Size = New System.Drawing.Size(35, 21)
        Me.lbltp.TabIndex = 377
        Me.lbltp.Text = "tp ="
        Me.lbltp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtbp
        '
        Me.txtbp.BackColor = System.Drawing.Color.White
        Me.txtbp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbp.Location = New System.Drawing.Point(637, 59)
        Me.txtbp.Margin = New System.Windows.Forms.Padding(2)
        Me.txtbp.Name = "txtbp"
        Me.txtbp.ReadOnly = True
        Me.txtbp.Size = New System.Drawing.Size(38, 21)
        Me.txtbp.TabIndex = 352
        Me.txtbp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmbp
        '
        Me.lblcmbp.BackColor = System.Drawing.Color.White
        Me.lblcmbp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmbp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmbp.Location = New System.Drawing.Point(677, 59)
        Me.lblcmbp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmbp.Name = "lblcmbp"
        Me.lblcmbp.Size = New System.Drawing.Size(30, 21)
        Me.lblcmbp.TabIndex = 376
        Me.lblcmbp.Text = "cm"
        Me.lblcmbp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblbp
        '
        Me.lblbp.BackColor = System.Drawing.Color.White
        Me.lblbp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblbp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbp.Location = New System.Drawing.Point(602, 59)
        Me.lblbp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblbp.Name = "lblbp"
        Me.lblbp.Size = New System.Drawing.Size(35, 21)
        Me.lblbp.TabIndex = 375
        Me.lblbp.Text = "bp ="
        Me.lblbp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAg
        '
        Me.lblAg.BackColor = System.Drawing.Color.White
        Me.lblAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAg.Location = New System.Drawing.Point(548, 101)
        Me.lblAg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblAg.Name = "lblAg"
        Me.lblAg.Size = New System.Drawing.Size(35, 21)
        Me.lblAg.TabIndex = 374
        Me.lblAg.Text = "Ag ="
        Me.lblAg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmDt
        '
        Me.lblcmDt.BackColor = System.Drawing.Color.White
        Me.lblcmDt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmDt.Location = New System.Drawing.Point(603, 183)
        Me.lblcmDt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmDt.Name = "lblcmDt"
        Me.lblcmDt.Size = New System.Drawing.Size(29, 21)
        Me.lblcmDt.TabIndex = 373
        Me.lblcmDt.Text = "cm"
        Me.lblcmDt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmDt.Visible = False
        '
        'txtDt
        '
        Me.txtDt.BackColor = System.Drawing.Color.White
        Me.txtDt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDt.Location = New System.Drawing.Point(567, 183)
        Me.txtDt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDt.Name = "txtDt"
        Me.txtDt.Size = New System.Drawing.Size(35, 21)
        Me.txtDt.TabIndex = 358
        Me.txtDt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDt.Visible = False
        '
        'lblcmFu
        '
        Me.lblcmFu.BackColor = System.Drawing.Color.White
        Me.lblcmFu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFu.Location = New System.Drawing.Point(921, 91)
        Me.lblcmFu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFu.Name = "lblcmFu"
        Me.lblcmFu.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFu.TabIndex = 372
        Me.lblcmFu.Text = "kg/cm2"
        Me.lblcmFu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFu
        '
        Me.txtFu.BackColor = System.Drawing.Color.White
        Me.txtFu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFu.Location = New System.Drawing.Point(874, 91)
        Me.txtFu.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFu.Name = "txtFu"
        Me.txtFu.ReadOnly = True
        Me.txtFu.Size = New System.Drawing.Size(46, 21)
        Me.txtFu.TabIndex = 357
        Me.txtFu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFu
        '
        Me.lblFu.BackColor = System.Drawing.Color.White
        Me.lblFu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFu.Location = New System.Drawing.Point(837, 101)
        Me.lblFu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFu.Name = "lblFu"
        Me.lblFu.Size = New System.Drawing.Size(35, 21)
        Me.lblFu.TabIndex = 371
        Me.lblFu.Text = "Fu ="
        Me.lblFu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmFy
        '
        Me.lblcmFy.BackColor = System.Drawing.Color.White
        Me.lblcmFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFy.Location = New System.Drawing.Point(771, 91)
        Me.lblcmFy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFy.Name = "lblcmFy"
        Me.lblcmFy.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFy.TabIndex = 370
        Me.lblcmFy.Text = "kg/cm2"
        Me.lblcmFy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFy
        '
        Me.txtFy.BackColor = System.Drawing.Color.White
        Me.txtFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFy.Location = New System.Drawing.Point(724, 91)
        Me.txtFy.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFy.Name = "txtFy"
        Me.txtFy.ReadOnly = True
        Me.txtFy.Size = New System.Drawing.Size(46, 21)
        Me.txtFy.TabIndex = 356
        Me.txtFy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFy
        '
        Me.lblFy.BackColor = System.Drawing.Color.White
        Me.lblFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFy.Location = New System.Drawing.Point(687, 101)
        Me.lblFy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFy.Name = "lblFy"
        Me.lblFy.Size = New System.Drawing.Size(35, 21)
        Me.lblFy.TabIndex = 369
        Me.lblFy.Text = "Fy ="
        Me.lblFy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmAg
        '
        Me.lblcmAg.BackColor = System.Drawing.Color.White
        Me.lblcmAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmAg.Location = New System.Drawing.Point(635, 101)
        Me.lblcmAg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmAg.Name = "lblcmAg"
        Me.lblcmAg.Size = New System.Drawing.Size(40, 21)
        Me.lblcmAg.TabIndex = 368
        Me.lblcmAg.Text = "cm2"
        Me.lblcmAg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtn
        '
        Me.txtn.BackColor = System.Drawing.Color.White
        Me.txtn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtn.Location = New System.Drawing.Point(781, 231)
        Me.txtn.Margin = New System.Windows.Forms.Padding(2)
        Me.txtn.Name = "txtn"
        Me.txtn.Size = New System.Drawing.Size(21, 21)
        Me.txtn.TabIndex = 359
        Me.txtn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtn.Visible = False
        '
        'lbln
        '
        Me.lbln.BackColor = System.Drawing.Color.White
        Me.lbln.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbln.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbln.Location = New System.Drawing.Point(745, 231)
        Me.lbln.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbln.Name = "lbln"
        Me.lbln.Size = New System.Drawing.Size(35, 21)
        Me.lbln.TabIndex = 367
        Me.lbln.Text = "na ="
        Me.lbln.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbln.Visible = False
        '
        'txtAg
        '
        Me.txtAg.BackColor = System.Drawing.Color.White
        Me.txtAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAg.Location = New System.Drawing.Point(585, 101)
        Me.txtAg.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAg.Name = "txtAg"
        Me.txtAg.ReadOnly = True
        Me.txtAg.Size = New System.Drawing.Size(48, 21)
        Me.txtAg.TabIndex = 355
        Me.txtAg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDh
        '
        Me.txtDh.BackColor = System.Drawing.Color.White
        Me.txtDh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDh.Location = New System.Drawing.Point(744, 182)
        Me.txtDh.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDh.Name = "txtDh"
        Me.txtDh.ReadOnly = True
        Me.txtDh.Size = New System.Drawing.Size(35, 21)
        Me.txtDh.TabIndex = 366
        Me.txtDh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDh.Visible = False
        '
        'lblcmDh
        '
        Me.lblcmDh.BackColor = System.Drawing.Color.White
        Me.lblcmDh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmDh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmDh.Location = New System.Drawing.Point(780, 182)
        Me.lblcmDh.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmDh.Name = "lblcmDh"
        Me.lblcmDh.Size = New System.Drawing.Size(29, 21)
        Me.lblcmDh.TabIndex = 365
        Me.lblcmDh.Text = "cm"
        Me.lblcmDh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmDh.Visible = False
        '
        'pbxDh
        '
        Me.pbxDh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxDh.Image = CType(resources.GetObject("pbxDh.Image"), System.Drawing.Image)
        Me.pbxDh.Location = New System.Drawing.Point(650, 178)
        Me.pbxDh.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxDh.Name = "pbxDh"
        Me.pbxDh.Size = New System.Drawing.Size(93, 30)
        Me.pbxDh.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxDh.TabIndex = 364
        Me.pbxDh.TabStop = False
        Me.pbxDh.Visible = False
        '
        'lblLetreroDiametro
        '
        Me.lblLetreroDiametro.BackColor = System.Drawing.Color.Green
        Me.lblLetreroDiametro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroDiametro.ForeColor = System.Drawing.Color.White
        Me.lblLetreroDiametro.Location = New System.Drawing.Point(494, 142)
        Me.lblLetreroDiametro.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroDiametro.Name = "lblLetreroDiametro"
        Me.lblLetreroDiametro.Size = New System.Drawing.Size(429, 25)
        Me.lblLetreroDiametro.TabIndex = 363
        Me.lblLetreroDiametro.Text = "Con el diámetro de los tornillos se calcula el diámetro de los agujeros "
        Me.lblLetreroDiametro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroDiametro.Visible = False
        '
        'txtta
        '
        Me.txtta.BackColor = System.Drawing.Color.White
        Me.txtta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtta.Location = New System.Drawing.Point(984, 59)
        Me.txtta.Margin = New System.Windows.Forms.Padding(2)
        Me.txtta.Name = "txtta"
        Me.txtta.ReadOnly = True
        Me.txtta.Size = New System.Drawing.Size(32, 21)
        Me.txtta.TabIndex = 354
        Me.txtta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmta
        '
        Me.lblcmta.BackColor = System.Drawing.Color.White
        Me.lblcmta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmta.Location = New System.Drawing.Point(1018, 59)
        Me.lblcmta.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmta.Name = "lblcmta"
        Me.lblcmta.Size = New System.Drawing.Size(29, 21)
        Me.lblcmta.TabIndex = 362
        Me.lblcmta.Text = "cm"
        Me.lblcmta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblta
        '
        Me.lblta.BackColor = System.Drawing.Color.White
        Me.lblta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblta.Location = New System.Drawing.Point(948, 59)
        Me.lblta.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblta.Name = "lblta"
        Me.lblta.Size = New System.Drawing.Size(35, 21)
        Me.lblta.TabIndex = 361
        Me.lblta.Text = "ta ="
        Me.lblta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLetreroDatos
        '
        Me.lblLetreroDatos.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.lblLetreroDatos.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroDatos.ForeColor = System.Drawing.Color.White
        Me.lblLetreroDatos.Location = New System.Drawing.Point(540, 9)
        Me.lblLetreroDatos.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroDatos.Name = "lblLetreroDatos"
        Me.lblLetreroDatos.Size = New System.Drawing.Size(380, 38)
        Me.lblLetreroDatos.TabIndex = 360
        Me.lblLetreroDatos.Text = "Procedimiento para calcular la Resistencia a Tensión de una sección IR conectada " & _
    "únicamente en los patines"
        Me.lblLetreroDatos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmRt
        '
        Me.lblcmRt.BackColor = System.Drawing.Color.White
        Me.lblcmRt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRt.Location = New System.Drawing.Point(839, 604)
        Me.lblcmRt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRt.Name = "lblcmRt"
        Me.lblcmRt.Size = New System.Drawing.Size(30, 21)
        Me.lblcmRt.TabIndex = 351
        Me.lblcmRt.Text = "Ton"
        Me.lblcmRt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRt.Visible = False
        '
        'txtRt
        '
        Me.txtRt.BackColor = System.Drawing.Color.White
        Me.txtRt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRt.Location = New System.Drawing.Point(775, 604)
        Me.txtRt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRt.Name = "txtRt"
        Me.txtRt.ReadOnly = True
        Me.txtRt.Size = New System.Drawing.Size(63, 21)
        Me.txtRt.TabIndex = 350
        Me.txtRt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRt.Visible = False
        '
        'lblRt
        '
        Me.lblRt.BackColor = System.Drawing.Color.Red
        Me.lblRt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRt.ForeColor = System.Drawing.Color.White
        Me.lblRt.Location = New System.Drawing.Point(471, 603)
        Me.lblRt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblRt.Name = "lblRt"
        Me.lblRt.Size = New System.Drawing.Size(215, 43)
        Me.lblRt.TabIndex = 349
        Me.lblRt.Text = "La resistencia de la sección será la menor de las resistencias"
        Me.lblRt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRt.Visible = False
        '
        'txtRu
        '
        Me.txtRu.BackColor = System.Drawing.Color.White
        Me.txtRu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRu.Location = New System.Drawing.Point(949, 539)
        Me.txtRu.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRu.Name = "txtRu"
        Me.txtRu.ReadOnly = True
        Me.txtRu.Size = New System.Drawing.Size(63, 21)
        Me.txtRu.TabIndex = 348
        Me.txtRu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRu.Visible = False
        '
        'pbxRu
        '
        Me.pbxRu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxRu.Image = CType(resources.GetObject("pbxRu.Image"), System.Drawing.Image)
        Me.pbxRu.Location = New System.Drawing.Point(847, 546)
        Me.pbxRu.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxRu.Name = "pbxRu"
        Me.pbxRu.Size = New System.Drawing.Size(101, 30)
        Me.pbxRu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxRu.TabIndex = 347
        Me.pbxRu.TabStop = False
        Me.pbxRu.Visible = False
        '
        'lblResisFu
        '
        Me.lblResisFu.BackColor = System.Drawing.Color.Red
        Me.lblResisFu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResisFu.ForeColor = System.Drawing.Color.White
        Me.lblResisFu.Location = New System.Drawing.Point(618, 540)
        Me.lblResisFu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblResisFu.Name = "lblResisFu"
        Me.lblResisFu.Size = New System.Drawing.Size(224, 36)
        Me.lblResisFu.TabIndex = 346
        Me.lblResisFu.Text = "Resistencia de diseño a la falla por fractura en el área neta: efectiva"
        Me.lblResisFu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResisFu.Visible = False
        '
        'lblcmRy
        '
        Me.lblcmRy.BackColor = System.Drawing.Color.White
        Me.lblcmRy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRy.Location = New System.Drawing.Point(403, 598)
        Me.lblcmRy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRy.Name = "lblcmRy"
        Me.lblcmRy.Size = New System.Drawing.Size(29, 21)
        Me.lblcmRy.TabIndex = 345
        Me.lblcmRy.Text = "Ton"
        Me.lblcmRy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRy.Visible = False
        '
        'txtRy
        '
        Me.txtRy.BackColor = System.Drawing.Color.White
        Me.txtRy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRy.Location = New System.Drawing.Point(339, 598)
        Me.txtRy.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRy.Name = "txtRy"
        Me.txtRy.ReadOnly = True
        Me.txtRy.Size = New System.Drawing.Size(63, 21)
        Me.txtRy.TabIndex = 344
        Me.txtRy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRy.Visible = False
        '
        'pbxRy
        '
        Me.pbxRy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxRy.Image = CType(resources.GetObject("pbxRy.Image"), System.Drawing.Image)
        Me.pbxRy.Location = New System.Drawing.Point(243, 603)
        Me.pbxRy.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxRy.Name = "pbxRy"
        Me.pbxRy.Size = New System.Drawing.Size(95, 31)
        Me.pbxRy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxRy.TabIndex = 343
        Me.pbxRy.TabStop = False
        Me.pbxRy.Visible = False
        '
        'pbxImagen
        '
        Me.pbxImagen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxImagen.Image = CType(resources.GetObject("pbxImagen.Image"), System.Drawing.Image)
        Me.pbxImagen.Location = New System.Drawing.Point(14, 11)
        Me.pbxImagen.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxImagen.Name = "pbxImagen"
        Me.pbxImagen.Size = New System.Drawing.Size(426, 316)
        Me.pbxImagen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxImagen.TabIndex = 342
        Me.pbxImagen.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Green
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(507, 464)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(195, 40)
        Me.Label1.TabIndex = 436
        Me.Label1.Text = "Como el número de tornillos es mayor que 3, se calcula (2/3) d"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'txt23d
        '
        Me.txt23d.BackColor = System.Drawing.Color.White
        Me.txt23d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt23d.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt23d.Location = New System.Drawing.Point(768, 473)
        Me.txt23d.Margin = New System.Windows.Forms.Padding(2)
        Me.txt23d.Name = "txt23d"
        Me.txt23d.ReadOnly = True
        Me.txt23d.Size = New System.Drawing.Size(35, 21)
        Me.txt23d.TabIndex = 437
        Me.txt23d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt23d.Visible = False
        '
        'lbl23d
        '
        Me.lbl23d.BackColor = System.Drawing.Color.White
        Me.lbl23d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl23d.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23d.Location = New System.Drawing.Point(706, 473)
        Me.lbl23d.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbl23d.Name = "lbl23d"
        Me.lbl23d.Size = New System.Drawing.Size(59, 21)
        Me.lbl23d.TabIndex = 438
        Me.lbl23d.Text = "(2/3)d ="
        Me.lbl23d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl23d.Visible = False
        '
        'lblnhMayor
        '
        Me.lblnhMayor.BackColor = System.Drawing.Color.White
        Me.lblnhMayor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnhMayor.Image = CType(resources.GetObject("lblnhMayor.Image"), System.Drawing.Image)
        Me.lblnhMayor.Location = New System.Drawing.Point(815, 458)
        Me.lblnhMayor.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblnhMayor.Name = "lblnhMayor"
        Me.lblnhMayor.Size = New System.Drawing.Size(58, 24)
        Me.lblnhMayor.TabIndex = 446
        Me.lblnhMayor.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblnhMayor.Visible = False
        '
        'lblnhMenor
        '
        Me.lblnhMenor.BackColor = System.Drawing.Color.White
        Me.lblnhMenor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblnhMenor.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnhMenor.Location = New System.Drawing.Point(813, 491)
        Me.lblnhMenor.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblnhMenor.Name = "lblnhMenor"
        Me.lblnhMenor.Size = New System.Drawing.Size(58, 24)
        Me.lblnhMenor.TabIndex = 445
        Me.lblnhMenor.Text = "nh < 3"
        Me.lblnhMenor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblnhMenor.Visible = False
        '
        'lblU2Menor
        '
        Me.lblU2Menor.BackColor = System.Drawing.Color.White
        Me.lblU2Menor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblU2Menor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU2Menor.Location = New System.Drawing.Point(972, 493)
        Me.lblU2Menor.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblU2Menor.Name = "lblU2Menor"
        Me.lblU2Menor.Size = New System.Drawing.Size(35, 21)
        Me.lblU2Menor.TabIndex = 444
        Me.lblU2Menor.Text = "U2 ="
        Me.lblU2Menor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblU2Menor.Visible = False
        '
        'txtU2Menor
        '
        Me.txtU2Menor.BackColor = System.Drawing.Color.White
        Me.txtU2Menor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtU2Menor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU2Menor.Location = New System.Drawing.Point(1009, 493)
        Me.txtU2Menor.Margin = New System.Windows.Forms.Padding(2)
        Me.txtU2Menor.Name = "txtU2Menor"
        Me.txtU2Menor.ReadOnly = True
        Me.txtU2Menor.Size = New System.Drawing.Size(35, 21)
        Me.txtU2Menor.TabIndex = 443
        Me.txtU2Menor.Text = "0.85"
        Me.txtU2Menor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtU2Menor.Visible = False
        '
        'lblU2Mayor
        '
        Me.lblU2Mayor.BackColor = System.Drawing.Color.White
        Me.lblU2Mayor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblU2Mayor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU2Mayor.Location = New System.Drawing.Point(972, 459)
        Me.lblU2Mayor.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblU2Mayor.Name = "lblU2Mayor"
        Me.lblU2Mayor.Size = New System.Drawing.Size(35, 21)
        Me.lblU2Mayor.TabIndex = 442
        Me.lblU2Mayor.Text = "U2 ="
        Me.lblU2Mayor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblU2Mayor.Visible = False
        '
        'pbxbpMenor
        '
        Me.pbxbpMenor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxbpMenor.Image = CType(resources.GetObject("pbxbpMenor.Image"), System.Drawing.Image)
        Me.pbxbpMenor.Location = New System.Drawing.Point(883, 489)
        Me.pbxbpMenor.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxbpMenor.Name = "pbxbpMenor"
        Me.pbxbpMenor.Size = New System.Drawing.Size(86, 30)
        Me.pbxbpMenor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxbpMenor.TabIndex = 441
        Me.pbxbpMenor.TabStop = False
        Me.pbxbpMenor.Visible = False
        '
        'txtU2Mayor
        '
        Me.txtU2Mayor.BackColor = System.Drawing.Color.White
        Me.txtU2Mayor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtU2Mayor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU2Mayor.Location = New System.Drawing.Point(1009, 459)
        Me.txtU2Mayor.Margin = New System.Windows.Forms.Padding(2)
        Me.txtU2Mayor.Name = "txtU2Mayor"
        Me.txtU2Mayor.ReadOnly = True
        Me.txtU2Mayor.Size = New System.Drawing.Size(35, 21)
        Me.txtU2Mayor.TabIndex = 440
        Me.txtU2Mayor.Text = "0.9"
        Me.txtU2Mayor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtU2Mayor.Visible = False
        '
        'pbxbpMayor
        '
        Me.pbxbpMayor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxbpMayor.Image = CType(resources.GetObject("pbxbpMayor.Image"), System.Drawing.Image)
        Me.pbxbpMayor.Location = New System.Drawing.Point(880, 455)
        Me.pbxbpMayor.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxbpMayor.Name = "pbxbpMayor"
        Me.pbxbpMayor.Size = New System.Drawing.Size(85, 30)
        Me.pbxbpMayor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxbpMayor.TabIndex = 439
        Me.pbxbpMayor.TabStop = False
        Me.pbxbpMayor.Visible = False
        '
        'lblDt
        '
        Me.lblDt.BackColor = System.Drawing.Color.White
        Me.lblDt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDt.Location = New System.Drawing.Point(531, 183)
        Me.lblDt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblDt.Name = "lblDt"
        Me.lblDt.Size = New System.Drawing.Size(35, 21)
        Me.lblDt.TabIndex = 447
        Me.lblDt.Text = "Dt ="
        Me.lblDt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDt.Visible = False
        '
        'frmAnIRPatinAtornillado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1054, 662)
        Me.Controls.Add(Me.lblDt)
        Me.Controls.Add(Me.lblnhMayor)
        Me.Controls.Add(Me.lblnhMenor)
        Me.Controls.Add(Me.lblU2Menor)
        Me.Controls.Add(Me.txtU2Menor)
        Me.Controls.Add(Me.lblU2Mayor)
        Me.Controls.Add(Me.pbxbpMenor)
        Me.Controls.Add(Me.txtU2Mayor)
        Me.Controls.Add(Me.pbxbpMayor)
        Me.Controls.Add(Me.lbl23d)
        Me.Controls.Add(Me.txt23d)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblcmFuInt)
        Me.Controls.Add(Me.txtFuInt)
        Me.Controls.Add(Me.lblcmFyInt)
        Me.Controls.Add(Me.txtFyInt)
        Me.Controls.Add(Me.lblPrMaxima)
        Me.Controls.Add(Me.lblResitenciaFluencia)
        Me.Controls.Add(Me.lblAreaNetaEfectiva)
        Me.Controls.Add(Me.lblLetreroAreas)
        Me.Controls.Add(Me.lblLetrerona)
        Me.Controls.Add(Me.lblcmRtInt)
        Me.Controls.Add(Me.txtRtInt)
        Me.Controls.Add(Me.lblcmRuInt)
        Me.Controls.Add(Me.txtRuInt)
        Me.Controls.Add(Me.lblcmRyInt)
        Me.Controls.Add(Me.txtRyInt)
        Me.Controls.Add(Me.lblcmX)
        Me.Controls.Add(Me.lblAa)
        Me.Controls.Add(Me.txtNombre)
        Me.Controls.Add(Me.lblcmRu)
        Me.Controls.Add(Me.lblAn)
        Me.Controls.Add(Me.pbxAn)
        Me.Controls.Add(Me.txtAn)
        Me.Controls.Add(Me.lblcmAn)
        Me.Controls.Add(Me.lblExplicaU)
        Me.Controls.Add(Me.txtX)
        Me.Controls.Add(Me.lblU)
        Me.Controls.Add(Me.txtU)
        Me.Controls.Add(Me.lblU2MayorU1)
        Me.Controls.Add(Me.lblcmAe)
        Me.Controls.Add(Me.txtAe)
        Me.Controls.Add(Me.pbxAe)
        Me.Controls.Add(Me.lblLetreronh)
        Me.Controls.Add(Me.lblU1)
        Me.Controls.Add(Me.txtU1)
        Me.Controls.Add(Me.pbxU1)
        Me.Controls.Add(Me.lblcmAa)
        Me.Controls.Add(Me.txtAa)
        Me.Controls.Add(Me.pbxAa)
        Me.Controls.Add(Me.lblcmAp)
        Me.Controls.Add(Me.txtAp)
        Me.Controls.Add(Me.pbxAp)
        Me.Controls.Add(Me.lblLetreroAreaPatin)
        Me.Controls.Add(Me.txtL)
        Me.Controls.Add(Me.lblcmL)
        Me.Controls.Add(Me.lblL)
        Me.Controls.Add(Me.lblLetreroL)
        Me.Controls.Add(Me.txtnh)
        Me.Controls.Add(Me.lblnh)
        Me.Controls.Add(Me.txth)
        Me.Controls.Add(Me.lblcmh)
        Me.Controls.Add(Me.lblh)
        Me.Controls.Add(Me.lblX)
        Me.Controls.Add(Me.btnAdelante)
        Me.Controls.Add(Me.pbxX)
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
        Me.Controls.Add(Me.txtn)
        Me.Controls.Add(Me.lbln)
        Me.Controls.Add(Me.txtAg)
        Me.Controls.Add(Me.txtDh)
        Me.Controls.Add(Me.lblcmDh)
        Me.Controls.Add(Me.pbxDh)
        Me.Controls.Add(Me.lblLetreroDiametro)
        Me.Controls.Add(Me.txtta)
        Me.Controls.Add(Me.lblcmta)
        Me.Controls.Add(Me.lblta)
        Me.Controls.Add(Me.lblLetreroDatos)
        Me.Controls.Add(Me.lblcmRt)
        Me.Controls.Add(Me.txtRt)
        Me.Controls.Add(Me.lblRt)
        Me.Controls.Add(Me.txtRu)
        Me.Controls.Add(Me.pbxRu)
        Me.Controls.Add(Me.lblResisFu)
        Me.Controls.Add(Me.lblcmRy)
        Me.Controls.Add(Me.txtRy)
        Me.Controls.Add(Me.pbxRy)
        Me.Controls.Add(Me.pbxImagen)
        Me.Name = "frmAnIRPatinAtornillado"
        Me.Text = "Patin Atornillado a Tensión"
        CType(Me.pbxAn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxU1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxDh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxRu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxRy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxbpMenor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxbpMayor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblcmFuInt As System.Windows.Forms.Label
    Friend WithEvents txtFuInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFyInt As System.Windows.Forms.Label
    Friend WithEvents txtFyInt As System.Windows.Forms.TextBox
    Friend WithEvents lblPrMaxima As System.Windows.Forms.Label
    Friend WithEvents lblResitenciaFluencia As System.Windows.Forms.Label
    Friend WithEvents lblAreaNetaEfectiva As System.Windows.Forms.Label
    Friend WithEvents lblLetreroAreas As System.Windows.Forms.Label
    Friend WithEvents lblLetrerona As System.Windows.Forms.Label
    Friend WithEvents lblcmRtInt As System.Windows.Forms.Label
    Friend WithEvents txtRtInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmRuInt As System.Windows.Forms.Label
    Friend WithEvents txtRuInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmRyInt As System.Windows.Forms.Label
    Friend WithEvents txtRyInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmX As System.Windows.Forms.Label
    Friend WithEvents lblAa As System.Windows.Forms.Label
    Friend WithEvents txtNombre As System.Windows.Forms.TextBox
    Friend WithEvents lblcmRu As System.Windows.Forms.Label
    Friend WithEvents lblAn As System.Windows.Forms.Label
    Friend WithEvents pbxAn As System.Windows.Forms.PictureBox
    Friend WithEvents txtAn As System.Windows.Forms.TextBox
    Friend WithEvents lblcmAn As System.Windows.Forms.Label
    Friend WithEvents lblExplicaU As System.Windows.Forms.Label
    Friend WithEvents txtX As System.Windows.Forms.TextBox
    Friend WithEvents lblU As System.Windows.Forms.Label
    Friend WithEvents txtU As System.Windows.Forms.TextBox
    Friend WithEvents lblU2MayorU1 As System.Windows.Forms.Label
    Friend WithEvents lblcmAe As System.Windows.Forms.Label
    Friend WithEvents txtAe As System.Windows.Forms.TextBox
    Friend WithEvents pbxAe As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetreronh As System.Windows.Forms.Label
    Friend WithEvents lblU1 As System.Windows.Forms.Label
    Friend WithEvents txtU1 As System.Windows.Forms.TextBox
    Friend WithEvents pbxU1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmAa As System.Windows.Forms.Label
    Friend WithEvents txtAa As System.Windows.Forms.TextBox
    Friend WithEvents pbxAa As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmAp As System.Windows.Forms.Label
    Friend WithEvents txtAp As System.Windows.Forms.TextBox
    Friend WithEvents pbxAp As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetreroAreaPatin As System.Windows.Forms.Label
    Friend WithEvents txtL As System.Windows.Forms.TextBox
    Friend WithEvents lblcmL As System.Windows.Forms.Label
    Friend WithEvents lblL As System.Windows.Forms.Label
    Friend WithEvents lblLetreroL As System.Windows.Forms.Label
    Friend WithEvents txtnh As System.Windows.Forms.TextBox
    Friend WithEvents lblnh As System.Windows.Forms.Label
    Friend WithEvents txth As System.Windows.Forms.TextBox
    Friend WithEvents lblcmh As System.Windows.Forms.Label
    Friend WithEvents lblh As System.Windows.Forms.Label
    Friend WithEvents lblX As System.Windows.Forms.Label
    Friend WithEvents btnAdelante As System.Windows.Forms.Button
    Friend WithEvents pbxX As System.Windows.Forms.PictureBox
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
    Friend WithEvents txtn As System.Windows.Forms.TextBox
    Friend WithEvents lbln As System.Windows.Forms.Label
    Friend WithEvents txtAg As System.Windows.Forms.TextBox
    Friend WithEvents txtDh As System.Windows.Forms.TextBox
    Friend WithEvents lblcmDh As System.Windows.Forms.Label
    Friend WithEvents pbxDh As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetreroDiametro As System.Windows.Forms.Label
    Friend WithEvents txtta As System.Windows.Forms.TextBox
    Friend WithEvents lblcmta As System.Windows.Forms.Label
    Friend WithEvents lblta As System.Windows.Forms.Label
    Friend WithEvents lblLetreroDatos As System.Windows.Forms.Label
    Friend WithEvents lblcmRt As System.Windows.Forms.Label
    Friend WithEvents txtRt As System.Windows.Forms.TextBox
    Friend WithEvents lblRt As System.Windows.Forms.Label
    Friend WithEvents txtRu As System.Windows.Forms.TextBox
    Friend WithEvents pbxRu As System.Windows.Forms.PictureBox
    Friend WithEvents lblResisFu As System.Windows.Forms.Label
    Friend WithEvents lblcmRy As System.Windows.Forms.Label
    Friend WithEvents txtRy As System.Windows.Forms.TextBox
    Friend WithEvents pbxRy As System.Windows.Forms.PictureBox
    Friend WithEvents pbxImagen As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt23d As System.Windows.Forms.TextBox
    Friend WithEvents lbl23d As System.Windows.Forms.Label
    Friend WithEvents lblnhMayor As System.Windows.Forms.Label
    Friend WithEvents lblnhMenor As System.Windows.Forms.Label
    Friend WithEvents lblU2Menor As System.Windows.Forms.Label
    Friend WithEvents txtU2Menor As System.Windows.Forms.TextBox
    Friend WithEvents lblU2Mayor As System.Windows.Forms.Label
    Friend WithEvents pbxbpMenor As System.Windows.Forms.PictureBox
    Friend WithEvents txtU2Mayor As System.Windows.Forms.TextBox
    Friend WithEvents pbxbpMayor As System.Windows.Forms.PictureBox
    Friend WithEvents lblDt As System.Windows.Forms.Label
End Class

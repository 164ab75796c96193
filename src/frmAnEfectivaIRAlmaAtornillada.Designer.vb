<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnEfectivaIRAlmaAtornillada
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAnEfectivaIRAlmaAtornillada))
        Me.lblcmRt = New System.Windows.Forms.Label()
        Me.txtRt = New System.Windows.Forms.TextBox()
        Me.lblRt = New System.Windows.Forms.Label()
        Me.txtRu = New System.Windows.Forms.TextBox()
        Me.lblResisFu = New System.Windows.Forms.Label()
        Me.lblcmRy = New System.Windows.Forms.Label()
        Me.txtRy = New System.Windows.Forms.TextBox()
        Me.pbxEje1netaIR = New System.Windows.Forms.PictureBox()
        Me.pbxRu = New System.Windows.Forms.PictureBox()
        Me.pbxRy = New System.Windows.Forms.PictureBox()
        Me.pbxImagen = New System.Windows.Forms.PictureBox()
        Me.txttp = New System.Windows.Forms.TextBox()
        Me.lblcmtp = New System.Windows.Forms.Label()
        Me.lbltp = New System.Windows.Forms.Label()
        Me.txtbp = New System.Windows.Forms.TextBox()
        Me.lblcmbp = New System.Windows.Forms.Label()
        Me.lblbp = New System.Windows.Forms.Label()
        Me.lblAg = New System.Windows.Forms.Label()
        Me.lblcmDt = New System.Windows.Forms.Label()
        Me.txtDt = New System.Windows.Forms.TextBox()
        Me.lblDt = New System.Windows.Forms.Label()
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
        Me.lblX = New System.Windows.Forms.Label()
        Me.btnAdelante = New System.Windows.Forms.Button()
        Me.pbxX = New System.Windows.Forms.PictureBox()
        Me.txtd = New System.Windows.Forms.TextBox()
        Me.lblcmd = New System.Windows.Forms.Label()
        Me.lbld = New System.Windows.Forms.Label()
        Me.txtnh = New System.Windows.Forms.TextBox()
        Me.lblnh = New System.Windows.Forms.Label()
        Me.lblLetreroL = New System.Windows.Forms.Label()
        Me.txtL = New System.Windows.Forms.TextBox()
        Me.lblcmL = New System.Windows.Forms.Label()
        Me.lblL = New System.Windows.Forms.Label()
        Me.lblLetreroAreaPatin = New System.Windows.Forms.Label()
        Me.lblcmAp = New System.Windows.Forms.Label()
        Me.txtAp = New System.Windows.Forms.TextBox()
        Me.pbxAp = New System.Windows.Forms.PictureBox()
        Me.lblcmAa = New System.Windows.Forms.Label()
        Me.txtAa = New System.Windows.Forms.TextBox()
        Me.pbxAa = New System.Windows.Forms.PictureBox()
        Me.txtU1 = New System.Windows.Forms.TextBox()
        Me.pbxU1 = New System.Windows.Forms.PictureBox()
        Me.txtU2Mayor = New System.Windows.Forms.TextBox()
        Me.lblU1 = New System.Windows.Forms.Label()
        Me.lblU2Mayor = New System.Windows.Forms.Label()
        Me.lblLetreronh = New System.Windows.Forms.Label()
        Me.pbxAe = New System.Windows.Forms.PictureBox()
        Me.lblcmAe = New System.Windows.Forms.Label()
        Me.txtAe = New System.Windows.Forms.TextBox()
        Me.lblnhMayor = New System.Windows.Forms.Label()
        Me.lblU2MayorU1 = New System.Windows.Forms.Label()
        Me.lblU = New System.Windows.Forms.Label()
        Me.txtU = New System.Windows.Forms.TextBox()
        Me.txtX = New System.Windows.Forms.TextBox()
        Me.lblExplicaU = New System.Windows.Forms.Label()
        Me.txtAn = New System.Windows.Forms.TextBox()
        Me.lblcmAn = New System.Windows.Forms.Label()
        Me.pbxAn = New System.Windows.Forms.PictureBox()
        Me.lblAn = New System.Windows.Forms.Label()
        Me.lblcmRu = New System.Windows.Forms.Label()
        Me.txtNombre = New System.Windows.Forms.TextBox()
        Me.txtd1 = New System.Windows.Forms.TextBox()
        Me.pbxd1 = New System.Windows.Forms.PictureBox()
        Me.lblcmd1 = New System.Windows.Forms.Label()
        Me.lblAa = New System.Windows.Forms.Label()
        Me.txtg1 = New System.Windows.Forms.TextBox()
        Me.lblg1 = New System.Windows.Forms.Label()
        Me.lblcmg1 = New System.Windows.Forms.Label()
        Me.lblcmX = New System.Windows.Forms.Label()
        Me.lblcmRyInt = New System.Windows.Forms.Label()
        Me.txtRyInt = New System.Windows.Forms.TextBox()
        Me.lblcmRuInt = New System.Windows.Forms.Label()
        Me.txtRuInt = New System.Windows.Forms.TextBox()
        Me.lblcmRtInt = New System.Windows.Forms.Label()
        Me.txtRtInt = New System.Windows.Forms.TextBox()
        Me.lblLetrerona = New System.Windows.Forms.Label()
        Me.lblLetreroAreas = New System.Windows.Forms.Label()
        Me.lblPeralteAlma = New System.Windows.Forms.Label()
        Me.lblGramil = New System.Windows.Forms.Label()
        Me.lblAreaNetaEfectiva = New System.Windows.Forms.Label()
        Me.lblResitenciaFluencia = New System.Windows.Forms.Label()
        Me.lblPrMaxima = New System.Windows.Forms.Label()
        Me.lblcmFyInt = New System.Windows.Forms.Label()
        Me.txtFyInt = New System.Windows.Forms.TextBox()
        Me.lblcmFuInt = New System.Windows.Forms.Label()
        Me.txtFuInt = New System.Windows.Forms.TextBox()
        CType(Me.pbxEje1netaIR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxRu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxRy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxDh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxU1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxAn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxd1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblcmRt
        '
        Me.lblcmRt.BackColor = System.Drawing.Color.White
        Me.lblcmRt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRt.Location = New System.Drawing.Point(838, 610)
        Me.lblcmRt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRt.Name = "lblcmRt"
        Me.lblcmRt.Size = New System.Drawing.Size(30, 21)
        Me.lblcmRt.TabIndex = 210
        Me.lblcmRt.Text = "Ton"
        Me.lblcmRt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRt.Visible = False
        '
        'txtRt
        '
        Me.txtRt.BackColor = System.Drawing.Color.White
        Me.txtRt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRt.Location = New System.Drawing.Point(774, 610)
        Me.txtRt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRt.Name = "txtRt"
        Me.txtRt.ReadOnly = True
        Me.txtRt.Size = New System.Drawing.Size(63, 21)
        Me.txtRt.TabIndex = 209
        Me.txtRt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRt.Visible = False
        '
        'lblRt
        '
        Me.lblRt.BackColor = System.Drawing.Color.Red
        Me.lblRt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRt.ForeColor = System.Drawing.Color.White
        Me.lblRt.Location = New System.Drawing.Point(470, 609)
        Me.lblRt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblRt.Name = "lblRt"
        Me.lblRt.Size = New System.Drawing.Size(215, 43)
        Me.lblRt.TabIndex = 208
        Me.lblRt.Text = "La resistencia de la sección será la menor de las resistencias"
        Me.lblRt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRt.Visible = False
        '
        'txtRu
        '
        Me.txtRu.BackColor = System.Drawing.Color.White
        Me.txtRu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRu.Location = New System.Drawing.Point(930, 544)
        Me.txtRu.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRu.Name = "txtRu"
        Me.txtRu.ReadOnly = True
        Me.txtRu.Size = New System.Drawing.Size(63, 21)
        Me.txtRu.TabIndex = 203
        Me.txtRu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRu.Visible = False
        '
        'lblResisFu
        '
        Me.lblResisFu.BackColor = System.Drawing.Color.Red
        Me.lblResisFu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResisFu.ForeColor = System.Drawing.Color.White
        Me.lblResisFu.Location = New System.Drawing.Point(599, 545)
        Me.lblResisFu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblResisFu.Name = "lblResisFu"
        Me.lblResisFu.Size = New System.Drawing.Size(224, 36)
        Me.lblResisFu.TabIndex = 201
        Me.lblResisFu.Text = "Resistencia de diseño a la falla por fractura en el área neta: efectiva"
        Me.lblResisFu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResisFu.Visible = False
        '
        'lblcmRy
        '
        Me.lblcmRy.BackColor = System.Drawing.Color.White
        Me.lblcmRy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRy.Location = New System.Drawing.Point(402, 604)
        Me.lblcmRy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRy.Name = "lblcmRy"
        Me.lblcmRy.Size = New System.Drawing.Size(29, 21)
        Me.lblcmRy.TabIndex = 200
        Me.lblcmRy.Text = "Ton"
        Me.lblcmRy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRy.Visible = False
        '
        'txtRy
        '
        Me.txtRy.BackColor = System.Drawing.Color.White
        Me.txtRy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRy.Location = New System.Drawing.Point(338, 604)
        Me.txtRy.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRy.Name = "txtRy"
        Me.txtRy.ReadOnly = True
        Me.txtRy.Size = New System.Drawing.Size(63, 21)
        Me.txtRy.TabIndex = 199
        Me.txtRy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRy.Visible = False
        '
        'pbxEje1netaIR
        '
        Me.pbxEje1netaIR.Image = CType(resources.GetObject("pbxEje1netaIR.Image"), System.Drawing.Image)
        Me.pbxEje1netaIR.Location = New System.Drawing.Point(9, 641)
        Me.pbxEje1netaIR.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxEje1netaIR.Name = "pbxEje1netaIR"
        Me.pbxEje1netaIR.Size = New System.Drawing.Size(10, 10)
        Me.pbxEje1netaIR.TabIndex = 206
        Me.pbxEje1netaIR.TabStop = False
        Me.pbxEje1netaIR.Visible = False
        '
        'pbxRu
        '
        Me.pbxRu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxRu.Image = CType(resources.GetObject("pbxRu.Image"), System.Drawing.Image)
        Me.pbxRu.Location = New System.Drawing.Point(828, 551)
        Me.pbxRu.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxRu.Name = "pbxRu"
        Me.pbxRu.Size = New System.Drawing.Size(101, 30)
        Me.pbxRu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxRu.TabIndex = 202
        Me.pbxRu.TabStop = False
        Me.pbxRu.Visible = False
        '
        'pbxRy
        '
        Me.pbxRy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxRy.Image = CType(resources.GetObject("pbxRy.Image"), System.Drawing.Image)
        Me.pbxRy.Location = New System.Drawing.Point(242, 609)
        Me.pbxRy.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxRy.Name = "pbxRy"
        Me.pbxRy.Size = New System.Drawing.Size(95, 31)
        Me.pbxRy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxRy.TabIndex = 198
        Me.pbxRy.TabStop = False
        Me.pbxRy.Visible = False
        '
        'pbxImagen
        '
        Me.pbxImagen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxImagen.Image = CType(resources.GetObject("pbxImagen.Image"), System.Drawing.Image)
        Me.pbxImagen.Location = New System.Drawing.Point(13, 17)
        Me.pbxImagen.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxImagen.Name = "pbxImagen"
        Me.pbxImagen.Size = New System.Drawing.Size(426, 316)
        Me.pbxImagen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxImagen.TabIndex = 196
        Me.pbxImagen.TabStop = False
        '
        'txttp
        '
        Me.txttp.BackColor = System.Drawing.Color.White
        Me.txttp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttp.Location = New System.Drawing.Point(753, 65)
        Me.txttp.Margin = New System.Windows.Forms.Padding(2)
        Me.txttp.Name = "txttp"
        Me.txttp.ReadOnly = True
        Me.txttp.Size = New System.Drawing.Size(32, 21)
        Me.txttp.TabIndex = 219
        Me.txttp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmtp
        '
        Me.lblcmtp.BackColor = System.Drawing.Color.White
        Me.lblcmtp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmtp.Location = New System.Drawing.Point(787, 65)
        Me.lblcmtp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmtp.Name = "lblcmtp"
        Me.lblcmtp.Size = New System.Drawing.Size(29, 21)
        Me.lblcmtp.TabIndex = 251
        Me.lblcmtp.Text = "cm"
        Me.lblcmtp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltp
        '
        Me.lbltp.BackColor = System.Drawing.Color.White
        Me.lbltp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp.Location = New System.Drawing.Point(716, 65)
        Me.lbltp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbltp.Name = "lbltp"
        Me.lbltp.Size = New System.Drawing.Size(35, 21)
        Me.lbltp.TabIndex = 250
        Me.lbltp.Text = "tp ="
        Me.lbltp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtbp
        '
        Me.txtbp.BackColor = System.Drawing.Color.White
        Me.txtbp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbp.Location = New System.Drawing.Point(636, 65)
        Me.txtbp.Margin = New System.Windows.Forms.Padding(2)
        Me.txtbp.Name = "txtbp"
        Me.txtbp.ReadOnly = True
        Me.txtbp.Size = New System.Drawing.Size(38, 21)
        Me.txtbp.TabIndex = 218
        Me.txtbp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmbp
        '
        Me.lblcmbp.BackColor = System.Drawing.Color.White
        Me.lblcmbp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmbp.Location = New System.Drawing.Point(676, 65)
        Me.lblcmbp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmbp.Name = "lblcmbp"
        Me.lblcmbp.Size = New System.Drawing.Size(30, 21)
        Me.lblcmbp.TabIndex = 249
        Me.lblcmbp.Text = "cm"
        Me.lblcmbp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblbp
        '
        Me.lblbp.BackColor = System.Drawing.Color.White
        Me.lblbp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblbp.Location = New System.Drawing.Point(601, 65)
        Me.lblbp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblbp.Name = "lblbp"
        Me.lblbp.Size = New System.Drawing.Size(35, 21)
        Me.lblbp.TabIndex = 248
        Me.lblbp.Text = "bp ="
        Me.lblbp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAg
        '
        Me.lblAg.BackColor = System.Drawing.Color.White
        Me.lblAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAg.Location = New System.Drawing.Point(547, 107)
        Me.lblAg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblAg.Name = "lblAg"
        Me.lblAg.Size = New System.Drawing.Size(35, 21)
        Me.lblAg.TabIndex = 247
        Me.lblAg.Text = "Ag ="
        Me.lblAg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmDt
        '
        Me.lblcmDt.BackColor = System.Drawing.Color.White
        Me.lblcmDt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmDt.Location = New System.Drawing.Point(602, 189)
        Me.lblcmDt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmDt.Name = "lblcmDt"
        Me.lblcmDt.Size = New System.Drawing.Size(29, 21)
        Me.lblcmDt.TabIndex = 246
        Me.lblcmDt.Text = "cm"
        Me.lblcmDt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmDt.Visible = False
        '
        'txtDt
        '
        Me.txtDt.BackColor = System.Drawing.Color.White
        Me.txtDt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDt.Location = New System.Drawing.Point(566, 189)
        Me.txtDt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDt.Name = "txtDt"
        Me.txtDt.Size = New System.Drawing.Size(35, 21)
        Me.txtDt.TabIndex = 225
        Me.txtDt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDt.Visible = False
        '
        'lblDt
        '
        Me.lblDt.BackColor = System.Drawing.Color.White
        Me.lblDt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDt.Location = New System.Drawing.Point(530, 189)
        Me.lblDt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblDt.Name = "lblDt"
        Me.lblDt.Size = New System.Drawing.Size(35, 21)
        Me.lblDt.TabIndex = 245
        Me.lblDt.Text = "Dt ="
        Me.lblDt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDt.Visible = False
        '
        'lblcmFu
        '
        Me.lblcmFu.BackColor = System.Drawing.Color.White
        Me.lblcmFu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFu.Location = New System.Drawing.Point(920, 97)
        Me.lblcmFu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFu.Name = "lblcmFu"
        Me.lblcmFu.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFu.TabIndex = 243
        Me.lblcmFu.Text = "kg/cm2"
        Me.lblcmFu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFu
        '
        Me.txtFu.BackColor = System.Drawing.Color.White
        Me.txtFu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFu.Location = New System.Drawing.Point(873, 97)
        Me.txtFu.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFu.Name = "txtFu"
        Me.txtFu.ReadOnly = True
        Me.txtFu.Size = New System.Drawing.Size(46, 21)
        Me.txtFu.TabIndex = 224
        Me.txtFu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFu
        '
        Me.lblFu.BackColor = System.Drawing.Color.White
        Me.lblFu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFu.Location = New System.Drawing.Point(836, 107)
        Me.lblFu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFu.Name = "lblFu"
        Me.lblFu.Size = New System.Drawing.Size(35, 21)
        Me.lblFu.TabIndex = 242
        Me.lblFu.Text = "Fu ="
        Me.lblFu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmFy
        '
        Me.lblcmFy.BackColor = System.Drawing.Color.White
        Me.lblcmFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFy.Location = New System.Drawing.Point(770, 97)
        Me.lblcmFy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFy.Name = "lblcmFy"
        Me.lblcmFy.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFy.TabIndex = 241
        Me.lblcmFy.Text = "kg/cm2"
        Me.lblcmFy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFy
        '
        Me.txtFy.BackColor = System.Drawing.Color.White
        Me.txtFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFy.Location = New System.Drawing.Point(723, 97)
        Me.txtFy.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFy.Name = "txtFy"
        Me.txtFy.ReadOnly = True
        Me.txtFy.Size = New System.Drawing.Size(46, 21)
        Me.txtFy.TabIndex = 223
        Me.txtFy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFy
        '
        Me.lblFy.BackColor = System.Drawing.Color.White
        Me.lblFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFy.Location = New System.Drawing.Point(686, 107)
        Me.lblFy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFy.Name = "lblFy"
        Me.lblFy.Size = New System.Drawing.Size(35, 21)
        Me.lblFy.TabIndex = 240
        Me.lblFy.Text = "Fy ="
        Me.lblFy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmAg
        '
        Me.lblcmAg.BackColor = System.Drawing.Color.White
        Me.lblcmAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAg.Location = New System.Drawing.Point(634, 107)
        Me.lblcmAg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmAg.Name = "lblcmAg"
        Me.lblcmAg.Size = New System.Drawing.Size(35, 21)
        Me.lblcmAg.TabIndex = 239
        Me.lblcmAg.Text = "cm2"
        Me.lblcmAg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtn
        '
        Me.txtn.BackColor = System.Drawing.Color.White
        Me.txtn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtn.Location = New System.Drawing.Point(780, 237)
        Me.txtn.Margin = New System.Windows.Forms.Padding(2)
        Me.txtn.Name = "txtn"
        Me.txtn.Size = New System.Drawing.Size(21, 21)
        Me.txtn.TabIndex = 226
        Me.txtn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtn.Visible = False
        '
        'lbln
        '
        Me.lbln.BackColor = System.Drawing.Color.White
        Me.lbln.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbln.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbln.Location = New System.Drawing.Point(744, 237)
        Me.lbln.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbln.Name = "lbln"
        Me.lbln.Size = New System.Drawing.Size(35, 21)
        Me.lbln.TabIndex = 238
        Me.lbln.Text = "na ="
        Me.lbln.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbln.Visible = False
        '
        'txtAg
        '
        Me.txtAg.BackColor = System.Drawing.Color.White
        Me.txtAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAg.Location = New System.Drawing.Point(584, 107)
        Me.txtAg.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAg.Name = "txtAg"
        Me.txtAg.ReadOnly = True
        Me.txtAg.Size = New System.Drawing.Size(48, 21)
        Me.txtAg.TabIndex = 222
        Me.txtAg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDh
        '
        Me.txtDh.BackColor = System.Drawing.Color.White
        Me.txtDh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDh.Location = New System.Drawing.Point(743, 188)
        Me.txtDh.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDh.Name = "txtDh"
        Me.txtDh.ReadOnly = True
        Me.txtDh.Size = New System.Drawing.Size(35, 21)
        Me.txtDh.TabIndex = 236
        Me.txtDh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDh.Visible = False
        '
        'lblcmDh
        '
        Me.lblcmDh.BackColor = System.Drawing.Color.White
        Me.lblcmDh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmDh.Location = New System.Drawing.Point(779, 188)
        Me.lblcmDh.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmDh.Name = "lblcmDh"
        Me.lblcmDh.Size = New System.Drawing.Size(29, 21)
        Me.lblcmDh.TabIndex = 235
        Me.lblcmDh.Text = "cm"
        Me.lblcmDh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmDh.Visible = False
        '
        'pbxDh
        '
        Me.pbxDh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxDh.Image = CType(resources.GetObject("pbxDh.Image"), System.Drawing.Image)
        Me.pbxDh.Location = New System.Drawing.Point(649, 184)
        Me.pbxDh.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxDh.Name = "pbxDh"
        Me.pbxDh.Size = New System.Drawing.Size(93, 30)
        Me.pbxDh.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxDh.TabIndex = 234
        Me.pbxDh.TabStop = False
        Me.pbxDh.Visible = False
        '
        'lblLetreroDiametro
        '
        Me.lblLetreroDiametro.BackColor = System.Drawing.Color.Green
        Me.lblLetreroDiametro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroDiametro.ForeColor = System.Drawing.Color.White
        Me.lblLetreroDiametro.Location = New System.Drawing.Point(493, 148)
        Me.lblLetreroDiametro.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroDiametro.Name = "lblLetreroDiametro"
        Me.lblLetreroDiametro.Size = New System.Drawing.Size(429, 25)
        Me.lblLetreroDiametro.TabIndex = 233
        Me.lblLetreroDiametro.Text = "Con el diámetro de los tornillos se calcula el diámetro de los agujeros "
        Me.lblLetreroDiametro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroDiametro.Visible = False
        '
        'txtta
        '
        Me.txtta.BackColor = System.Drawing.Color.White
        Me.txtta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtta.Location = New System.Drawing.Point(983, 65)
        Me.txtta.Margin = New System.Windows.Forms.Padding(2)
        Me.txtta.Name = "txtta"
        Me.txtta.ReadOnly = True
        Me.txtta.Size = New System.Drawing.Size(32, 21)
        Me.txtta.TabIndex = 221
        Me.txtta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmta
        '
        Me.lblcmta.BackColor = System.Drawing.Color.White
        Me.lblcmta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmta.Location = New System.Drawing.Point(1017, 65)
        Me.lblcmta.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmta.Name = "lblcmta"
        Me.lblcmta.Size = New System.Drawing.Size(29, 21)
        Me.lblcmta.TabIndex = 232
        Me.lblcmta.Text = "cm"
        Me.lblcmta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblta
        '
        Me.lblta.BackColor = System.Drawing.Color.White
        Me.lblta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblta.Location = New System.Drawing.Point(947, 65)
        Me.lblta.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblta.Name = "lblta"
        Me.lblta.Size = New System.Drawing.Size(35, 21)
        Me.lblta.TabIndex = 231
        Me.lblta.Text = "ta ="
        Me.lblta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLetreroDatos
        '
        Me.lblLetreroDatos.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.lblLetreroDatos.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroDatos.ForeColor = System.Drawing.Color.White
        Me.lblLetreroDatos.Location = New System.Drawing.Point(527, 9)
        Me.lblLetreroDatos.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroDatos.Name = "lblLetreroDatos"
        Me.lblLetreroDatos.Size = New System.Drawing.Size(429, 38)
        Me.lblLetreroDatos.TabIndex = 227
        Me.lblLetreroDatos.Text = "Procedimiento para calcular la Resistencia a Tensión de una sección IR conectada " & _
    "con tornillos únicamente en el alma"
        Me.lblLetreroDatos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblX
        '
        Me.lblX.BackColor = System.Drawing.Color.Green
        Me.lblX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblX.ForeColor = System.Drawing.Color.White
        Me.lblX.Location = New System.Drawing.Point(6, 405)
        Me.lblX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblX.Name = "lblX"
        Me.lblX.Size = New System.Drawing.Size(230, 47)
        Me.lblX.TabIndex = 261
        Me.lblX.Text = "Conocidas las áreas del patín y del alma se cálcula el valor de X del C.G."
        Me.lblX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblX.Visible = False
        '
        'btnAdelante
        '
        Me.btnAdelante.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAdelante.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdelante.ForeColor = System.Drawing.Color.White
        Me.btnAdelante.Location = New System.Drawing.Point(925, 609)
        Me.btnAdelante.Name = "btnAdelante"
        Me.btnAdelante.Size = New System.Drawing.Size(75, 45)
        Me.btnAdelante.TabIndex = 260
        Me.btnAdelante.Text = "Adelante"
        Me.btnAdelante.UseVisualStyleBackColor = False
        '
        'pbxX
        '
        Me.pbxX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxX.Image = CType(resources.GetObject("pbxX.Image"), System.Drawing.Image)
        Me.pbxX.Location = New System.Drawing.Point(243, 393)
        Me.pbxX.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxX.Name = "pbxX"
        Me.pbxX.Size = New System.Drawing.Size(148, 74)
        Me.pbxX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxX.TabIndex = 252
        Me.pbxX.TabStop = False
        Me.pbxX.Visible = False
        '
        'txtd
        '
        Me.txtd.BackColor = System.Drawing.Color.White
        Me.txtd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtd.Location = New System.Drawing.Point(861, 65)
        Me.txtd.Margin = New System.Windows.Forms.Padding(2)
        Me.txtd.Name = "txtd"
        Me.txtd.ReadOnly = True
        Me.txtd.Size = New System.Drawing.Size(48, 21)
        Me.txtd.TabIndex = 263
        Me.txtd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmd
        '
        Me.lblcmd.BackColor = System.Drawing.Color.White
        Me.lblcmd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmd.Location = New System.Drawing.Point(911, 65)
        Me.lblcmd.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmd.Name = "lblcmd"
        Me.lblcmd.Size = New System.Drawing.Size(29, 21)
        Me.lblcmd.TabIndex = 265
        Me.lblcmd.Text = "cm"
        Me.lblcmd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbld
        '
        Me.lbld.BackColor = System.Drawing.Color.White
        Me.lbld.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbld.Location = New System.Drawing.Point(824, 65)
        Me.lbld.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbld.Name = "lbld"
        Me.lbld.Size = New System.Drawing.Size(35, 21)
        Me.lbld.TabIndex = 264
        Me.lbld.Text = "d ="
        Me.lbld.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtnh
        '
        Me.txtnh.BackColor = System.Drawing.Color.White
        Me.txtnh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtnh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnh.Location = New System.Drawing.Point(550, 492)
        Me.txtnh.Margin = New System.Windows.Forms.Padding(2)
        Me.txtnh.Name = "txtnh"
        Me.txtnh.Size = New System.Drawing.Size(44, 21)
        Me.txtnh.TabIndex = 267
        Me.txtnh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtnh.Visible = False
        '
        'lblnh
        '
        Me.lblnh.BackColor = System.Drawing.Color.White
        Me.lblnh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblnh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnh.Location = New System.Drawing.Point(514, 492)
        Me.lblnh.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblnh.Name = "lblnh"
        Me.lblnh.Size = New System.Drawing.Size(35, 21)
        Me.lblnh.TabIndex = 268
        Me.lblnh.Text = "nh ="
        Me.lblnh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblnh.Visible = False
        '
        'lblLetreroL
        '
        Me.lblLetreroL.BackColor = System.Drawing.Color.Green
        Me.lblLetreroL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroL.ForeColor = System.Drawing.Color.White
        Me.lblLetreroL.Location = New System.Drawing.Point(516, 416)
        Me.lblLetreroL.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroL.Name = "lblLetreroL"
        Me.lblLetreroL.Size = New System.Drawing.Size(116, 35)
        Me.lblLetreroL.TabIndex = 269
        Me.lblLetreroL.Text = "Longitud entre tornillos extremos"
        Me.lblLetreroL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroL.Visible = False
        '
        'txtL
        '
        Me.txtL.BackColor = System.Drawing.Color.White
        Me.txtL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtL.Location = New System.Drawing.Point(674, 424)
        Me.txtL.Margin = New System.Windows.Forms.Padding(2)
        Me.txtL.Name = "txtL"
        Me.txtL.Size = New System.Drawing.Size(40, 21)
        Me.txtL.TabIndex = 270
        Me.txtL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtL.Visible = False
        '
        'lblcmL
        '
        Me.lblcmL.BackColor = System.Drawing.Color.White
        Me.lblcmL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmL.Location = New System.Drawing.Point(715, 424)
        Me.lblcmL.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmL.Name = "lblcmL"
        Me.lblcmL.Size = New System.Drawing.Size(29, 21)
        Me.lblcmL.TabIndex = 272
        Me.lblcmL.Text = "cm"
        Me.lblcmL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmL.Visible = False
        '
        'lblL
        '
        Me.lblL.BackColor = System.Drawing.Color.White
        Me.lblL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblL.Location = New System.Drawing.Point(638, 424)
        Me.lblL.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblL.Name = "lblL"
        Me.lblL.Size = New System.Drawing.Size(35, 21)
        Me.lblL.TabIndex = 271
        Me.lblL.Text = "L ="
        Me.lblL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblL.Visible = False
        '
        'lblLetreroAreaPatin
        '
        Me.lblLetreroAreaPatin.BackColor = System.Drawing.Color.Green
        Me.lblLetreroAreaPatin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroAreaPatin.ForeColor = System.Drawing.Color.White
        Me.lblLetreroAreaPatin.Location = New System.Drawing.Point(753, 291)
        Me.lblLetreroAreaPatin.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroAreaPatin.Name = "lblLetreroAreaPatin"
        Me.lblLetreroAreaPatin.Size = New System.Drawing.Size(96, 21)
        Me.lblLetreroAreaPatin.TabIndex = 273
        Me.lblLetreroAreaPatin.Text = "Area del patín"
        Me.lblLetreroAreaPatin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroAreaPatin.Visible = False
        '
        'lblcmAp
        '
        Me.lblcmAp.BackColor = System.Drawing.Color.White
        Me.lblcmAp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAp.Location = New System.Drawing.Point(996, 292)
        Me.lblcmAp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmAp.Name = "lblcmAp"
        Me.lblcmAp.Size = New System.Drawing.Size(35, 21)
        Me.lblcmAp.TabIndex = 276
        Me.lblcmAp.Text = "cm2"
        Me.lblcmAp.Visible = False
        '
        'txtAp
        '
        Me.txtAp.BackColor = System.Drawing.Color.White
        Me.txtAp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAp.Location = New System.Drawing.Point(947, 292)
        Me.txtAp.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAp.Name = "txtAp"
        Me.txtAp.ReadOnly = True
        Me.txtAp.Size = New System.Drawing.Size(48, 21)
        Me.txtAp.TabIndex = 275
        Me.txtAp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAp.Visible = False
        '
        'pbxAp
        '
        Me.pbxAp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAp.Image = CType(resources.GetObject("pbxAp.Image"), System.Drawing.Image)
        Me.pbxAp.Location = New System.Drawing.Point(864, 276)
        Me.pbxAp.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxAp.Name = "pbxAp"
        Me.pbxAp.Size = New System.Drawing.Size(82, 51)
        Me.pbxAp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxAp.TabIndex = 274
        Me.pbxAp.TabStop = False
        Me.pbxAp.Visible = False
        '
        'lblcmAa
        '
        Me.lblcmAa.BackColor = System.Drawing.Color.White
        Me.lblcmAa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAa.Location = New System.Drawing.Point(938, 357)
        Me.lblcmAa.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmAa.Name = "lblcmAa"
        Me.lblcmAa.Size = New System.Drawing.Size(35, 21)
        Me.lblcmAa.TabIndex = 280
        Me.lblcmAa.Text = "cm2"
        Me.lblcmAa.Visible = False
        '
        'txtAa
        '
        Me.txtAa.BackColor = System.Drawing.Color.White
        Me.txtAa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAa.Location = New System.Drawing.Point(888, 357)
        Me.txtAa.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAa.Name = "txtAa"
        Me.txtAa.ReadOnly = True
        Me.txtAa.Size = New System.Drawing.Size(48, 21)
        Me.txtAa.TabIndex = 279
        Me.txtAa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAa.Visible = False
        '
        'pbxAa
        '
        Me.pbxAa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAa.Image = CType(resources.GetObject("pbxAa.Image"), System.Drawing.Image)
        Me.pbxAa.Location = New System.Drawing.Point(807, 344)
        Me.pbxAa.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxAa.Name = "pbxAa"
        Me.pbxAa.Size = New System.Drawing.Size(79, 47)
        Me.pbxAa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxAa.TabIndex = 278
        Me.pbxAa.TabStop = False
        Me.pbxAa.Visible = False
        '
        'txtU1
        '
        Me.txtU1.BackColor = System.Drawing.Color.White
        Me.txtU1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtU1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU1.Location = New System.Drawing.Point(984, 424)
        Me.txtU1.Margin = New System.Windows.Forms.Padding(2)
        Me.txtU1.Name = "txtU1"
        Me.txtU1.ReadOnly = True
        Me.txtU1.Size = New System.Drawing.Size(35, 21)
        Me.txtU1.TabIndex = 283
        Me.txtU1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtU1.Visible = False
        '
        'pbxU1
        '
        Me.pbxU1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxU1.Image = CType(resources.GetObject("pbxU1.Image"), System.Drawing.Image)
        Me.pbxU1.Location = New System.Drawing.Point(908, 412)
        Me.pbxU1.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxU1.Name = "pbxU1"
        Me.pbxU1.Size = New System.Drawing.Size(73, 44)
        Me.pbxU1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxU1.TabIndex = 282
        Me.pbxU1.TabStop = False
        Me.pbxU1.Visible = False
        '
        'txtU2Mayor
        '
        Me.txtU2Mayor.BackColor = System.Drawing.Color.White
        Me.txtU2Mayor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtU2Mayor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU2Mayor.Location = New System.Drawing.Point(762, 493)
        Me.txtU2Mayor.Margin = New System.Windows.Forms.Padding(2)
        Me.txtU2Mayor.Name = "txtU2Mayor"
        Me.txtU2Mayor.ReadOnly = True
        Me.txtU2Mayor.Size = New System.Drawing.Size(35, 21)
        Me.txtU2Mayor.TabIndex = 288
        Me.txtU2Mayor.Text = "0.7"
        Me.txtU2Mayor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtU2Mayor.Visible = False
        '
        'lblU1
        '
        Me.lblU1.BackColor = System.Drawing.Color.Green
        Me.lblU1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU1.ForeColor = System.Drawing.Color.White
        Me.lblU1.Location = New System.Drawing.Point(777, 413)
        Me.lblU1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblU1.Name = "lblU1"
        Me.lblU1.Size = New System.Drawing.Size(125, 40)
        Me.lblU1.TabIndex = 291
        Me.lblU1.Text = "Con el valor de X y de L se calcula U1"
        Me.lblU1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblU1.Visible = False
        '
        'lblU2Mayor
        '
        Me.lblU2Mayor.BackColor = System.Drawing.Color.White
        Me.lblU2Mayor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblU2Mayor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU2Mayor.Location = New System.Drawing.Point(714, 493)
        Me.lblU2Mayor.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblU2Mayor.Name = "lblU2Mayor"
        Me.lblU2Mayor.Size = New System.Drawing.Size(47, 21)
        Me.lblU2Mayor.TabIndex = 292
        Me.lblU2Mayor.Text = "U2 ="
        Me.lblU2Mayor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblU2Mayor.Visible = False
        '
        'lblLetreronh
        '
        Me.lblLetreronh.BackColor = System.Drawing.Color.Green
        Me.lblLetreronh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreronh.ForeColor = System.Drawing.Color.White
        Me.lblLetreronh.Location = New System.Drawing.Point(409, 482)
        Me.lblLetreronh.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreronh.Name = "lblLetreronh"
        Me.lblLetreronh.Size = New System.Drawing.Size(99, 40)
        Me.lblLetreronh.TabIndex = 296
        Me.lblLetreronh.Text = "Número de líneas de falla"
        Me.lblLetreronh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreronh.Visible = False
        '
        'pbxAe
        '
        Me.pbxAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAe.Image = CType(resources.GetObject("pbxAe.Image"), System.Drawing.Image)
        Me.pbxAe.Location = New System.Drawing.Point(435, 548)
        Me.pbxAe.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxAe.Name = "pbxAe"
        Me.pbxAe.Size = New System.Drawing.Size(66, 31)
        Me.pbxAe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxAe.TabIndex = 297
        Me.pbxAe.TabStop = False
        Me.pbxAe.Visible = False
        '
        'lblcmAe
        '
        Me.lblcmAe.BackColor = System.Drawing.Color.White
        Me.lblcmAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAe.Location = New System.Drawing.Point(551, 553)
        Me.lblcmAe.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmAe.Name = "lblcmAe"
        Me.lblcmAe.Size = New System.Drawing.Size(30, 21)
        Me.lblcmAe.TabIndex = 299
        Me.lblcmAe.Text = "cm2"
        Me.lblcmAe.Visible = False
        '
        'txtAe
        '
        Me.txtAe.BackColor = System.Drawing.Color.White
        Me.txtAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAe.Location = New System.Drawing.Point(502, 553)
        Me.txtAe.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAe.Name = "txtAe"
        Me.txtAe.ReadOnly = True
        Me.txtAe.Size = New System.Drawing.Size(48, 21)
        Me.txtAe.TabIndex = 298
        Me.txtAe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAe.Visible = False
        '
        'lblnhMayor
        '
        Me.lblnhMayor.BackColor = System.Drawing.Color.White
        Me.lblnhMayor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnhMayor.Image = CType(resources.GetObject("lblnhMayor.Image"), System.Drawing.Image)
        Me.lblnhMayor.Location = New System.Drawing.Point(629, 491)
        Me.lblnhMayor.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblnhMayor.Name = "lblnhMayor"
        Me.lblnhMayor.Size = New System.Drawing.Size(58, 25)
        Me.lblnhMayor.TabIndex = 300
        Me.lblnhMayor.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblnhMayor.Visible = False
        '
        'lblU2MayorU1
        '
        Me.lblU2MayorU1.BackColor = System.Drawing.Color.White
        Me.lblU2MayorU1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblU2MayorU1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU2MayorU1.Location = New System.Drawing.Point(831, 492)
        Me.lblU2MayorU1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblU2MayorU1.Name = "lblU2MayorU1"
        Me.lblU2MayorU1.Size = New System.Drawing.Size(70, 21)
        Me.lblU2MayorU1.TabIndex = 301
        Me.lblU2MayorU1.Text = "U2 > U1"
        Me.lblU2MayorU1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblU2MayorU1.Visible = False
        '
        'lblU
        '
        Me.lblU.BackColor = System.Drawing.Color.White
        Me.lblU.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU.Location = New System.Drawing.Point(928, 492)
        Me.lblU.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblU.Name = "lblU"
        Me.lblU.Size = New System.Drawing.Size(64, 21)
        Me.lblU.TabIndex = 303
        Me.lblU.Text = "U = U1 ="
        Me.lblU.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblU.Visible = False
        '
        'txtU
        '
        Me.txtU.BackColor = System.Drawing.Color.White
        Me.txtU.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU.Location = New System.Drawing.Point(994, 492)
        Me.txtU.Margin = New System.Windows.Forms.Padding(2)
        Me.txtU.Name = "txtU"
        Me.txtU.ReadOnly = True
        Me.txtU.Size = New System.Drawing.Size(35, 21)
        Me.txtU.TabIndex = 302
        Me.txtU.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtU.Visible = False
        '
        'txtX
        '
        Me.txtX.BackColor = System.Drawing.Color.White
        Me.txtX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX.Location = New System.Drawing.Point(394, 421)
        Me.txtX.Margin = New System.Windows.Forms.Padding(2)
        Me.txtX.Name = "txtX"
        Me.txtX.ReadOnly = True
        Me.txtX.Size = New System.Drawing.Size(35, 21)
        Me.txtX.TabIndex = 305
        Me.txtX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtX.Visible = False
        '
        'lblExplicaU
        '
        Me.lblExplicaU.BackColor = System.Drawing.Color.Green
        Me.lblExplicaU.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExplicaU.ForeColor = System.Drawing.Color.White
        Me.lblExplicaU.Location = New System.Drawing.Point(7, 482)
        Me.lblExplicaU.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblExplicaU.Name = "lblExplicaU"
        Me.lblExplicaU.Size = New System.Drawing.Size(379, 40)
        Me.lblExplicaU.TabIndex = 307
        Me.lblExplicaU.Text = "Si el número de líneas de tornillos es mayor a 4, se tiene una U2 alternativa  = 0" & _
    ".7 y el valor de U será mayor de U1 y U2"
        Me.lblExplicaU.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblExplicaU.Visible = False
        '
        'txtAn
        '
        Me.txtAn.BackColor = System.Drawing.Color.White
        Me.txtAn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAn.Location = New System.Drawing.Point(957, 237)
        Me.txtAn.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAn.Name = "txtAn"
        Me.txtAn.ReadOnly = True
        Me.txtAn.Size = New System.Drawing.Size(48, 21)
        Me.txtAn.TabIndex = 309
        Me.txtAn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAn.Visible = False
        '
        'lblcmAn
        '
        Me.lblcmAn.BackColor = System.Drawing.Color.White
        Me.lblcmAn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAn.Location = New System.Drawing.Point(1006, 237)
        Me.lblcmAn.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmAn.Name = "lblcmAn"
        Me.lblcmAn.Size = New System.Drawing.Size(35, 21)
        Me.lblcmAn.TabIndex = 308
        Me.lblcmAn.Text = "cm2"
        Me.lblcmAn.Visible = False
        '
        'pbxAn
        '
        Me.pbxAn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAn.Image = CType(resources.GetObject("pbxAn.Image"), System.Drawing.Image)
        Me.pbxAn.Location = New System.Drawing.Point(822, 232)
        Me.pbxAn.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxAn.Name = "pbxAn"
        Me.pbxAn.Size = New System.Drawing.Size(134, 30)
        Me.pbxAn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxAn.TabIndex = 311
        Me.pbxAn.TabStop = False
        Me.pbxAn.Visible = False
        '
        'lblAn
        '
        Me.lblAn.BackColor = System.Drawing.Color.Green
        Me.lblAn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAn.ForeColor = System.Drawing.Color.White
        Me.lblAn.Location = New System.Drawing.Point(893, 196)
        Me.lblAn.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblAn.Name = "lblAn"
        Me.lblAn.Size = New System.Drawing.Size(107, 24)
        Me.lblAn.TabIndex = 312
        Me.lblAn.Text = "Area Neta"
        Me.lblAn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAn.Visible = False
        '
        'lblcmRu
        '
        Me.lblcmRu.BackColor = System.Drawing.Color.White
        Me.lblcmRu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRu.Location = New System.Drawing.Point(994, 544)
        Me.lblcmRu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRu.Name = "lblcmRu"
        Me.lblcmRu.Size = New System.Drawing.Size(29, 21)
        Me.lblcmRu.TabIndex = 313
        Me.lblcmRu.Text = "Ton"
        Me.lblcmRu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRu.Visible = False
        '
        'txtNombre
        '
        Me.txtNombre.BackColor = System.Drawing.Color.Yellow
        Me.txtNombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombre.Location = New System.Drawing.Point(490, 65)
        Me.txtNombre.Margin = New System.Windows.Forms.Padding(2)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.ReadOnly = True
        Me.txtNombre.Size = New System.Drawing.Size(101, 21)
        Me.txtNombre.TabIndex = 314
        Me.txtNombre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtd1
        '
        Me.txtd1.BackColor = System.Drawing.Color.White
        Me.txtd1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtd1.Location = New System.Drawing.Point(590, 357)
        Me.txtd1.Margin = New System.Windows.Forms.Padding(2)
        Me.txtd1.Name = "txtd1"
        Me.txtd1.ReadOnly = True
        Me.txtd1.Size = New System.Drawing.Size(45, 21)
        Me.txtd1.TabIndex = 316
        Me.txtd1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtd1.Visible = False
        '
        'pbxd1
        '
        Me.pbxd1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxd1.Image = CType(resources.GetObject("pbxd1.Image"), System.Drawing.Image)
        Me.pbxd1.Location = New System.Drawing.Point(455, 345)
        Me.pbxd1.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxd1.Name = "pbxd1"
        Me.pbxd1.Size = New System.Drawing.Size(133, 47)
        Me.pbxd1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxd1.TabIndex = 315
        Me.pbxd1.TabStop = False
        Me.pbxd1.Visible = False
        '
        'lblcmd1
        '
        Me.lblcmd1.BackColor = System.Drawing.Color.White
        Me.lblcmd1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmd1.Location = New System.Drawing.Point(636, 357)
        Me.lblcmd1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmd1.Name = "lblcmd1"
        Me.lblcmd1.Size = New System.Drawing.Size(29, 21)
        Me.lblcmd1.TabIndex = 318
        Me.lblcmd1.Text = "cm"
        Me.lblcmd1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmd1.Visible = False
        '
        'lblAa
        '
        Me.lblAa.BackColor = System.Drawing.Color.Green
        Me.lblAa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAa.ForeColor = System.Drawing.Color.White
        Me.lblAa.Location = New System.Drawing.Point(701, 354)
        Me.lblAa.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblAa.Name = "lblAa"
        Me.lblAa.Size = New System.Drawing.Size(100, 21)
        Me.lblAa.TabIndex = 320
        Me.lblAa.Text = "Area del alma"
        Me.lblAa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAa.Visible = False
        '
        'txtg1
        '
        Me.txtg1.BackColor = System.Drawing.Color.White
        Me.txtg1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtg1.Location = New System.Drawing.Point(227, 356)
        Me.txtg1.Margin = New System.Windows.Forms.Padding(2)
        Me.txtg1.Name = "txtg1"
        Me.txtg1.Size = New System.Drawing.Size(44, 21)
        Me.txtg1.TabIndex = 321
        Me.txtg1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtg1.Visible = False
        '
        'lblg1
        '
        Me.lblg1.BackColor = System.Drawing.Color.White
        Me.lblg1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblg1.Location = New System.Drawing.Point(190, 356)
        Me.lblg1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblg1.Name = "lblg1"
        Me.lblg1.Size = New System.Drawing.Size(35, 21)
        Me.lblg1.TabIndex = 322
        Me.lblg1.Text = "g1 ="
        Me.lblg1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblg1.Visible = False
        '
        'lblcmg1
        '
        Me.lblcmg1.BackColor = System.Drawing.Color.White
        Me.lblcmg1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmg1.Location = New System.Drawing.Point(272, 356)
        Me.lblcmg1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmg1.Name = "lblcmg1"
        Me.lblcmg1.Size = New System.Drawing.Size(29, 21)
        Me.lblcmg1.TabIndex = 323
        Me.lblcmg1.Text = "cm"
        Me.lblcmg1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmg1.Visible = False
        '
        'lblcmX
        '
        Me.lblcmX.BackColor = System.Drawing.Color.White
        Me.lblcmX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmX.Location = New System.Drawing.Point(430, 421)
        Me.lblcmX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmX.Name = "lblcmX"
        Me.lblcmX.Size = New System.Drawing.Size(29, 21)
        Me.lblcmX.TabIndex = 324
        Me.lblcmX.Text = "cm"
        Me.lblcmX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmX.Visible = False
        '
        'lblcmRyInt
        '
        Me.lblcmRyInt.BackColor = System.Drawing.Color.White
        Me.lblcmRyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRyInt.Location = New System.Drawing.Point(402, 626)
        Me.lblcmRyInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRyInt.Name = "lblcmRyInt"
        Me.lblcmRyInt.Size = New System.Drawing.Size(29, 21)
        Me.lblcmRyInt.TabIndex = 326
        Me.lblcmRyInt.Text = "kN"
        Me.lblcmRyInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRyInt.Visible = False
        '
        'txtRyInt
        '
        Me.txtRyInt.BackColor = System.Drawing.Color.White
        Me.txtRyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRyInt.Location = New System.Drawing.Point(338, 626)
        Me.txtRyInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRyInt.Name = "txtRyInt"
        Me.txtRyInt.ReadOnly = True
        Me.txtRyInt.Size = New System.Drawing.Size(63, 21)
        Me.txtRyInt.TabIndex = 325
        Me.txtRyInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRyInt.Visible = False
        '
        'lblcmRuInt
        '
        Me.lblcmRuInt.BackColor = System.Drawing.Color.White
        Me.lblcmRuInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRuInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRuInt.Location = New System.Drawing.Point(994, 567)
        Me.lblcmRuInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRuInt.Name = "lblcmRuInt"
        Me.lblcmRuInt.Size = New System.Drawing.Size(29, 21)
        Me.lblcmRuInt.TabIndex = 328
        Me.lblcmRuInt.Text = "kN"
        Me.lblcmRuInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRuInt.Visible = False
        '
        'txtRuInt
        '
        Me.txtRuInt.BackColor = System.Drawing.Color.White
        Me.txtRuInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRuInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRuInt.Location = New System.Drawing.Point(930, 567)
        Me.txtRuInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRuInt.Name = "txtRuInt"
        Me.txtRuInt.ReadOnly = True
        Me.txtRuInt.Size = New System.Drawing.Size(63, 21)
        Me.txtRuInt.TabIndex = 327
        Me.txtRuInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRuInt.Visible = False
        '
        'lblcmRtInt
        '
        Me.lblcmRtInt.BackColor = System.Drawing.Color.White
        Me.lblcmRtInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRtInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRtInt.Location = New System.Drawing.Point(838, 632)
        Me.lblcmRtInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRtInt.Name = "lblcmRtInt"
        Me.lblcmRtInt.Size = New System.Drawing.Size(30, 21)
        Me.lblcmRtInt.TabIndex = 330
        Me.lblcmRtInt.Text = "kN"
        Me.lblcmRtInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRtInt.Visible = False
        '
        'txtRtInt
        '
        Me.txtRtInt.BackColor = System.Drawing.Color.White
        Me.txtRtInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRtInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRtInt.Location = New System.Drawing.Point(774, 632)
        Me.txtRtInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRtInt.Name = "txtRtInt"
        Me.txtRtInt.ReadOnly = True
        Me.txtRtInt.Size = New System.Drawing.Size(63, 21)
        Me.txtRtInt.TabIndex = 329
        Me.txtRtInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRtInt.Visible = False
        '
        'lblLetrerona
        '
        Me.lblLetrerona.BackColor = System.Drawing.Color.Green
        Me.lblLetrerona.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetrerona.ForeColor = System.Drawing.Color.White
        Me.lblLetrerona.Location = New System.Drawing.Point(493, 230)
        Me.lblLetrerona.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetrerona.Name = "lblLetrerona"
        Me.lblLetrerona.Size = New System.Drawing.Size(246, 37)
        Me.lblLetrerona.TabIndex = 331
        Me.lblLetrerona.Text = "Con el número de tornillos en la línea de falla vertical, se calcula el área neta"
        Me.lblLetrerona.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetrerona.Visible = False
        '
        'lblLetreroAreas
        '
        Me.lblLetreroAreas.BackColor = System.Drawing.Color.Green
        Me.lblLetreroAreas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroAreas.ForeColor = System.Drawing.Color.White
        Me.lblLetreroAreas.Location = New System.Drawing.Point(493, 282)
        Me.lblLetreroAreas.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroAreas.Name = "lblLetreroAreas"
        Me.lblLetreroAreas.Size = New System.Drawing.Size(207, 37)
        Me.lblLetreroAreas.TabIndex = 332
        Me.lblLetreroAreas.Text = "Se calculan el área del patín y del alma que transmiten la carga"
        Me.lblLetreroAreas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroAreas.Visible = False
        '
        'lblPeralteAlma
        '
        Me.lblPeralteAlma.BackColor = System.Drawing.Color.Green
        Me.lblPeralteAlma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeralteAlma.ForeColor = System.Drawing.Color.White
        Me.lblPeralteAlma.Location = New System.Drawing.Point(344, 358)
        Me.lblPeralteAlma.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPeralteAlma.Name = "lblPeralteAlma"
        Me.lblPeralteAlma.Size = New System.Drawing.Size(106, 21)
        Me.lblPeralteAlma.TabIndex = 333
        Me.lblPeralteAlma.Text = "Peralte del alma"
        Me.lblPeralteAlma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPeralteAlma.Visible = False
        '
        'lblGramil
        '
        Me.lblGramil.BackColor = System.Drawing.Color.Green
        Me.lblGramil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGramil.ForeColor = System.Drawing.Color.White
        Me.lblGramil.Location = New System.Drawing.Point(126, 356)
        Me.lblGramil.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGramil.Name = "lblGramil"
        Me.lblGramil.Size = New System.Drawing.Size(59, 21)
        Me.lblGramil.TabIndex = 334
        Me.lblGramil.Text = "Gramil"
        Me.lblGramil.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblGramil.Visible = False
        '
        'lblAreaNetaEfectiva
        '
        Me.lblAreaNetaEfectiva.BackColor = System.Drawing.Color.Green
        Me.lblAreaNetaEfectiva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAreaNetaEfectiva.ForeColor = System.Drawing.Color.White
        Me.lblAreaNetaEfectiva.Location = New System.Drawing.Point(304, 551)
        Me.lblAreaNetaEfectiva.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblAreaNetaEfectiva.Name = "lblAreaNetaEfectiva"
        Me.lblAreaNetaEfectiva.Size = New System.Drawing.Size(125, 24)
        Me.lblAreaNetaEfectiva.TabIndex = 335
        Me.lblAreaNetaEfectiva.Text = "Area Neta Efectiva"
        Me.lblAreaNetaEfectiva.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAreaNetaEfectiva.Visible = False
        '
        'lblResitenciaFluencia
        '
        Me.lblResitenciaFluencia.BackColor = System.Drawing.Color.Red
        Me.lblResitenciaFluencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResitenciaFluencia.ForeColor = System.Drawing.Color.White
        Me.lblResitenciaFluencia.Location = New System.Drawing.Point(36, 603)
        Me.lblResitenciaFluencia.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblResitenciaFluencia.Name = "lblResitenciaFluencia"
        Me.lblResitenciaFluencia.Size = New System.Drawing.Size(200, 40)
        Me.lblResitenciaFluencia.TabIndex = 336
        Me.lblResitenciaFluencia.Text = "Resistencia de diseño a la falla por Fluencia en el área total"
        Me.lblResitenciaFluencia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResitenciaFluencia.Visible = False
        '
        'lblPrMaxima
        '
        Me.lblPrMaxima.BackColor = System.Drawing.Color.White
        Me.lblPrMaxima.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrMaxima.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrMaxima.Location = New System.Drawing.Point(691, 619)
        Me.lblPrMaxima.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPrMaxima.Name = "lblPrMaxima"
        Me.lblPrMaxima.Size = New System.Drawing.Size(80, 24)
        Me.lblPrMaxima.TabIndex = 337
        Me.lblPrMaxima.Text = "Pr Máxima ="
        Me.lblPrMaxima.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPrMaxima.Visible = False
        '
        'lblcmFyInt
        '
        Me.lblcmFyInt.BackColor = System.Drawing.Color.White
        Me.lblcmFyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFyInt.Location = New System.Drawing.Point(770, 119)
        Me.lblcmFyInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFyInt.Name = "lblcmFyInt"
        Me.lblcmFyInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFyInt.TabIndex = 339
        Me.lblcmFyInt.Text = "MPa"
        Me.lblcmFyInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFyInt
        '
        Me.txtFyInt.BackColor = System.Drawing.Color.White
        Me.txtFyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFyInt.Location = New System.Drawing.Point(723, 119)
        Me.txtFyInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFyInt.Name = "txtFyInt"
        Me.txtFyInt.ReadOnly = True
        Me.txtFyInt.Size = New System.Drawing.Size(46, 21)
        Me.txtFyInt.TabIndex = 338
        Me.txtFyInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmFuInt
        '
        Me.lblcmFuInt.BackColor = System.Drawing.Color.White
        Me.lblcmFuInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFuInt.Location = New System.Drawing.Point(920, 119)
        Me.lblcmFuInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFuInt.Name = "lblcmFuInt"
        Me.lblcmFuInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFuInt.TabIndex = 341
        Me.lblcmFuInt.Text = "MPa"
        Me.lblcmFuInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFuInt
        '
        Me.txtFuInt.BackColor = System.Drawing.Color.White
        Me.txtFuInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFuInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFuInt.Location = New System.Drawing.Point(873, 119)
        Me.txtFuInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFuInt.Name = "txtFuInt"
        Me.txtFuInt.ReadOnly = True
        Me.txtFuInt.Size = New System.Drawing.Size(46, 21)
        Me.txtFuInt.TabIndex = 340
        Me.txtFuInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmAnEfectivaIRAlmaAtornillada
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1054, 662)
        Me.Controls.Add(Me.lblcmFuInt)
        Me.Controls.Add(Me.txtFuInt)
        Me.Controls.Add(Me.lblcmFyInt)
        Me.Controls.Add(Me.txtFyInt)
        Me.Controls.Add(Me.lblPrMaxima)
        Me.Controls.Add(Me.lblResitenciaFluencia)
        Me.Controls.Add(Me.lblAreaNetaEfectiva)
        Me.Controls.Add(Me.lblGramil)
        Me.Controls.Add(Me.lblPeralteAlma)
        Me.Controls.Add(Me.lblLetreroAreas)
        Me.Controls.Add(Me.lblLetrerona)
        Me.Controls.Add(Me.lblcmRtInt)
        Me.Controls.Add(Me.txtRtInt)
        Me.Controls.Add(Me.lblcmRuInt)
        Me.Controls.Add(Me.txtRuInt)
        Me.Controls.Add(Me.lblcmRyInt)
        Me.Controls.Add(Me.txtRyInt)
        Me.Controls.Add(Me.lblcmX)
        Me.Controls.Add(Me.lblcmg1)
        Me.Controls.Add(Me.txtg1)
        Me.Controls.Add(Me.lblg1)
        Me.Controls.Add(Me.lblAa)
        Me.Controls.Add(Me.lblcmd1)
        Me.Controls.Add(Me.txtd1)
        Me.Controls.Add(Me.pbxd1)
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
        Me.Controls.Add(Me.lblnhMayor)
        Me.Controls.Add(Me.lblcmAe)
        Me.Controls.Add(Me.txtAe)
        Me.Controls.Add(Me.pbxAe)
        Me.Controls.Add(Me.lblLetreronh)
        Me.Controls.Add(Me.lblU2Mayor)
        Me.Controls.Add(Me.lblU1)
        Me.Controls.Add(Me.txtU2Mayor)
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
        Me.Controls.Add(Me.txtd)
        Me.Controls.Add(Me.lblcmd)
        Me.Controls.Add(Me.lbld)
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
        Me.Controls.Add(Me.lblDt)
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
        Me.Controls.Add(Me.pbxEje1netaIR)
        Me.Controls.Add(Me.txtRu)
        Me.Controls.Add(Me.pbxRu)
        Me.Controls.Add(Me.lblResisFu)
        Me.Controls.Add(Me.lblcmRy)
        Me.Controls.Add(Me.txtRy)
        Me.Controls.Add(Me.pbxRy)
        Me.Controls.Add(Me.pbxImagen)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmAnEfectivaIRAlmaAtornillada"
        Me.Text = "Alma atornillada a Tensión"
        CType(Me.pbxEje1netaIR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxRu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxRy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxDh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxU1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxAn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxd1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblcmRt As System.Windows.Forms.Label
    Friend WithEvents txtRt As System.Windows.Forms.TextBox
    Friend WithEvents lblRt As System.Windows.Forms.Label
    Friend WithEvents pbxEje1netaIR As System.Windows.Forms.PictureBox
    Friend WithEvents txtRu As System.Windows.Forms.TextBox
    Friend WithEvents pbxRu As System.Windows.Forms.PictureBox
    Friend WithEvents lblResisFu As System.Windows.Forms.Label
    Friend WithEvents lblcmRy As System.Windows.Forms.Label
    Friend WithEvents txtRy As System.Windows.Forms.TextBox
    Friend WithEvents pbxRy As System.Windows.Forms.PictureBox
    Friend WithEvents pbxImagen As System.Windows.Forms.PictureBox
    Friend WithEvents txttp As System.Windows.Forms.TextBox
    Friend WithEvents lblcmtp As System.Windows.Forms.Label
    Friend WithEvents lbltp As System.Windows.Forms.Label
    Friend WithEvents txtbp As System.Windows.Forms.TextBox
    Friend WithEvents lblcmbp As System.Windows.Forms.Label
    Friend WithEvents lblbp As System.Windows.Forms.Label
    Friend WithEvents lblAg As System.Windows.Forms.Label
    Friend WithEvents lblcmDt As System.Windows.Forms.Label
    Friend WithEvents txtDt As System.Windows.Forms.TextBox
    Friend WithEvents lblDt As System.Windows.Forms.Label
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
    Friend WithEvents lblX As System.Windows.Forms.Label
    Friend WithEvents btnAdelante As System.Windows.Forms.Button
    Friend WithEvents pbxX As System.Windows.Forms.PictureBox
    Friend WithEvents txtd As System.Windows.Forms.TextBox
    Friend WithEvents lblcmd As System.Windows.Forms.Label
    Friend WithEvents lbld As System.Windows.Forms.Label
    Friend WithEvents txtnh As System.Windows.Forms.TextBox
    Friend WithEvents lblnh As System.Windows.Forms.Label
    Friend WithEvents lblLetreroL As System.Windows.Forms.Label
    Friend WithEvents txtL As System.Windows.Forms.TextBox
    Friend WithEvents lblcmL As System.Windows.Forms.Label
    Friend WithEvents lblL As System.Windows.Forms.Label
    Friend WithEvents lblLetreroAreaPatin As System.Windows.Forms.Label
    Friend WithEvents lblcmAp As System.Windows.Forms.Label
    Friend WithEvents txtAp As System.Windows.Forms.TextBox
    Friend WithEvents pbxAp As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmAa As System.Windows.Forms.Label
    Friend WithEvents txtAa As System.Windows.Forms.TextBox
    Friend WithEvents pbxAa As System.Windows.Forms.PictureBox
    Friend WithEvents txtU1 As System.Windows.Forms.TextBox
    Friend WithEvents pbxU1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtU2Mayor As System.Windows.Forms.TextBox
    Friend WithEvents lblU1 As System.Windows.Forms.Label
    Friend WithEvents lblU2Mayor As System.Windows.Forms.Label
    Friend WithEvents lblLetreronh As System.Windows.Forms.Label
    Friend WithEvents pbxAe As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmAe As System.Windows.Forms.Label
    Friend WithEvents txtAe As System.Windows.Forms.TextBox
    Friend WithEvents lblnhMayor As System.Windows.Forms.Label
    Friend WithEvents lblU2MayorU1 As System.Windows.Forms.Label
    Friend WithEvents lblU As System.Windows.Forms.Label
    Friend WithEvents txtU As System.Windows.Forms.TextBox
    Friend WithEvents txtX As System.Windows.Forms.TextBox
    Friend WithEvents lblExplicaU As System.Windows.Forms.Label
    Friend WithEvents txtAn As System.Windows.Forms.TextBox
    Friend WithEvents lblcmAn As System.Windows.Forms.Label
    Friend WithEvents pbxAn As System.Windows.Forms.PictureBox
    Friend WithEvents lblAn As System.Windows.Forms.Label
    Friend WithEvents lblcmRu As System.Windows.Forms.Label
    Friend WithEvents txtNombre As System.Windows.Forms.TextBox
    Friend WithEvents txtd1 As System.Windows.Forms.TextBox
    Friend WithEvents pbxd1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmd1 As System.Windows.Forms.Label
    Friend WithEvents lblAa As System.Windows.Forms.Label
    Friend WithEvents txtg1 As System.Windows.Forms.TextBox
    Friend WithEvents lblg1 As System.Windows.Forms.Label
    Friend WithEvents lblcmg1 As System.Windows.Forms.Label
    Friend WithEvents lblcmX As System.Windows.Forms.Label
    Friend WithEvents lblcmRyInt As System.Windows.Forms.Label
    Friend WithEvents txtRyInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmRuInt As System.Windows.Forms.Label
    Friend WithEvents txtRuInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmRtInt As System.Windows.Forms.Label
    Friend WithEvents txtRtInt As System.Windows.Forms.TextBox
    Friend WithEvents lblLetrerona As System.Windows.Forms.Label
    Friend WithEvents lblLetreroAreas As System.Windows.Forms.Label
    Friend WithEvents lblPeralteAlma As System.Windows.Forms.Label
    Friend WithEvents lblGramil As System.Windows.Forms.Label
    Friend WithEvents lblAreaNetaEfectiva As System.Windows.Forms.Label
    Friend WithEvents lblResitenciaFluencia As System.Windows.Forms.Label
    Friend WithEvents lblPrMaxima As System.Windows.Forms.Label
    Friend WithEvents lblcmFyInt As System.Windows.Forms.Label
    Friend WithEvents txtFyInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFuInt As System.Windows.Forms.Label
    Friend WithEvents txtFuInt As System.Windows.Forms.TextBox
End Class

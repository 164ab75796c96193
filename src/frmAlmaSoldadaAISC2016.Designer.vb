<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAlmaSoldadaAISC2016
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAlmaSoldadaAISC2016))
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
        Me.lblU = New System.Windows.Forms.Label()
        Me.txtU = New System.Windows.Forms.TextBox()
        Me.pbxU = New System.Windows.Forms.PictureBox()
        Me.lblX = New System.Windows.Forms.Label()
        Me.lblLetreroL = New System.Windows.Forms.Label()
        Me.txtw = New System.Windows.Forms.TextBox()
        Me.lblcmw = New System.Windows.Forms.Label()
        Me.lblw = New System.Windows.Forms.Label()
        Me.lblLetreroW = New System.Windows.Forms.Label()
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
        CType(Me.pbxAe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxRu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxRy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPrMaxima
        '
        Me.lblPrMaxima.BackColor = System.Drawing.Color.White
        Me.lblPrMaxima.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrMaxima.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrMaxima.Location = New System.Drawing.Point(644, 431)
        Me.lblPrMaxima.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPrMaxima.Name = "lblPrMaxima"
        Me.lblPrMaxima.Size = New System.Drawing.Size(80, 24)
        Me.lblPrMaxima.TabIndex = 667
        Me.lblPrMaxima.Text = "Pr Máxima ="
        Me.lblPrMaxima.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPrMaxima.Visible = False
        '
        'lblResitenciaFluencia
        '
        Me.lblResitenciaFluencia.BackColor = System.Drawing.Color.Red
        Me.lblResitenciaFluencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResitenciaFluencia.ForeColor = System.Drawing.Color.White
        Me.lblResitenciaFluencia.Location = New System.Drawing.Point(11, 420)
        Me.lblResitenciaFluencia.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblResitenciaFluencia.Name = "lblResitenciaFluencia"
        Me.lblResitenciaFluencia.Size = New System.Drawing.Size(200, 40)
        Me.lblResitenciaFluencia.TabIndex = 666
        Me.lblResitenciaFluencia.Text = "Resistencia de diseño a la falla por Fluencia en el área total"
        Me.lblResitenciaFluencia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResitenciaFluencia.Visible = False
        '
        'lblAreaNetaEfectiva
        '
        Me.lblAreaNetaEfectiva.BackColor = System.Drawing.Color.Green
        Me.lblAreaNetaEfectiva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAreaNetaEfectiva.ForeColor = System.Drawing.Color.White
        Me.lblAreaNetaEfectiva.Location = New System.Drawing.Point(265, 370)
        Me.lblAreaNetaEfectiva.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblAreaNetaEfectiva.Name = "lblAreaNetaEfectiva"
        Me.lblAreaNetaEfectiva.Size = New System.Drawing.Size(125, 24)
        Me.lblAreaNetaEfectiva.TabIndex = 665
        Me.lblAreaNetaEfectiva.Text = "Area Neta Efectiva"
        Me.lblAreaNetaEfectiva.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAreaNetaEfectiva.Visible = False
        '
        'lblcmRtInt
        '
        Me.lblcmRtInt.BackColor = System.Drawing.Color.White
        Me.lblcmRtInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRtInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRtInt.Location = New System.Drawing.Point(791, 444)
        Me.lblcmRtInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRtInt.Name = "lblcmRtInt"
        Me.lblcmRtInt.Size = New System.Drawing.Size(30, 21)
        Me.lblcmRtInt.TabIndex = 664
        Me.lblcmRtInt.Text = "kN"
        Me.lblcmRtInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRtInt.Visible = False
        '
        'txtRtInt
        '
        Me.txtRtInt.BackColor = System.Drawing.Color.White
        Me.txtRtInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRtInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRtInt.Location = New System.Drawing.Point(727, 444)
        Me.txtRtInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRtInt.Name = "txtRtInt"
        Me.txtRtInt.ReadOnly = True
        Me.txtRtInt.Size = New System.Drawing.Size(63, 21)
        Me.txtRtInt.TabIndex = 663
        Me.txtRtInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRtInt.Visible = False
        '
        'lblcmRuInt
        '
        Me.lblcmRuInt.BackColor = System.Drawing.Color.White
        Me.lblcmRuInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRuInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRuInt.Location = New System.Drawing.Point(997, 383)
        Me.lblcmRuInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRuInt.Name = "lblcmRuInt"
        Me.lblcmRuInt.Size = New System.Drawing.Size(29, 21)
        Me.lblcmRuInt.TabIndex = 662
        Me.lblcmRuInt.Text = "kN"
        Me.lblcmRuInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRuInt.Visible = False
        '
        'txtRuInt
        '
        Me.txtRuInt.BackColor = System.Drawing.Color.White
        Me.txtRuInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRuInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRuInt.Location = New System.Drawing.Point(933, 383)
        Me.txtRuInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRuInt.Name = "txtRuInt"
        Me.txtRuInt.ReadOnly = True
        Me.txtRuInt.Size = New System.Drawing.Size(63, 21)
        Me.txtRuInt.TabIndex = 661
        Me.txtRuInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRuInt.Visible = False
        '
        'lblcmRyInt
        '
        Me.lblcmRyInt.BackColor = System.Drawing.Color.White
        Me.lblcmRyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRyInt.Location = New System.Drawing.Point(377, 443)
        Me.lblcmRyInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRyInt.Name = "lblcmRyInt"
        Me.lblcmRyInt.Size = New System.Drawing.Size(29, 21)
        Me.lblcmRyInt.TabIndex = 660
        Me.lblcmRyInt.Text = "kN"
        Me.lblcmRyInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRyInt.Visible = False
        '
        'txtRyInt
        '
        Me.txtRyInt.BackColor = System.Drawing.Color.White
        Me.txtRyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRyInt.Location = New System.Drawing.Point(313, 443)
        Me.txtRyInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRyInt.Name = "txtRyInt"
        Me.txtRyInt.ReadOnly = True
        Me.txtRyInt.Size = New System.Drawing.Size(63, 21)
        Me.txtRyInt.TabIndex = 659
        Me.txtRyInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRyInt.Visible = False
        '
        'lblcmRu
        '
        Me.lblcmRu.BackColor = System.Drawing.Color.White
        Me.lblcmRu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRu.Location = New System.Drawing.Point(997, 360)
        Me.lblcmRu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRu.Name = "lblcmRu"
        Me.lblcmRu.Size = New System.Drawing.Size(29, 21)
        Me.lblcmRu.TabIndex = 658
        Me.lblcmRu.Text = "Ton"
        Me.lblcmRu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRu.Visible = False
        '
        'lblcmAe
        '
        Me.lblcmAe.BackColor = System.Drawing.Color.White
        Me.lblcmAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAe.Location = New System.Drawing.Point(524, 372)
        Me.lblcmAe.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmAe.Name = "lblcmAe"
        Me.lblcmAe.Size = New System.Drawing.Size(30, 21)
        Me.lblcmAe.TabIndex = 657
        Me.lblcmAe.Text = "cm2"
        Me.lblcmAe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmAe.Visible = False
        '
        'txtAe
        '
        Me.txtAe.BackColor = System.Drawing.Color.White
        Me.txtAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAe.Location = New System.Drawing.Point(475, 372)
        Me.txtAe.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAe.Name = "txtAe"
        Me.txtAe.ReadOnly = True
        Me.txtAe.Size = New System.Drawing.Size(48, 21)
        Me.txtAe.TabIndex = 656
        Me.txtAe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAe.Visible = False
        '
        'pbxAe
        '
        Me.pbxAe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxAe.Image = CType(resources.GetObject("pbxAe.Image"), System.Drawing.Image)
        Me.pbxAe.Location = New System.Drawing.Point(396, 367)
        Me.pbxAe.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxAe.Name = "pbxAe"
        Me.pbxAe.Size = New System.Drawing.Size(77, 28)
        Me.pbxAe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxAe.TabIndex = 655
        Me.pbxAe.TabStop = False
        Me.pbxAe.Visible = False
        '
        'btnAdelante
        '
        Me.btnAdelante.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAdelante.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdelante.ForeColor = System.Drawing.Color.White
        Me.btnAdelante.Location = New System.Drawing.Point(915, 426)
        Me.btnAdelante.Name = "btnAdelante"
        Me.btnAdelante.Size = New System.Drawing.Size(75, 43)
        Me.btnAdelante.TabIndex = 654
        Me.btnAdelante.Text = "Adelante"
        Me.btnAdelante.UseVisualStyleBackColor = False
        '
        'lblcmRt
        '
        Me.lblcmRt.BackColor = System.Drawing.Color.White
        Me.lblcmRt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRt.Location = New System.Drawing.Point(791, 422)
        Me.lblcmRt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRt.Name = "lblcmRt"
        Me.lblcmRt.Size = New System.Drawing.Size(30, 21)
        Me.lblcmRt.TabIndex = 653
        Me.lblcmRt.Text = "Ton"
        Me.lblcmRt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRt.Visible = False
        '
        'txtRt
        '
        Me.txtRt.BackColor = System.Drawing.Color.White
        Me.txtRt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRt.Location = New System.Drawing.Point(727, 422)
        Me.txtRt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRt.Name = "txtRt"
        Me.txtRt.ReadOnly = True
        Me.txtRt.Size = New System.Drawing.Size(63, 21)
        Me.txtRt.TabIndex = 652
        Me.txtRt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRt.Visible = False
        '
        'lblRt
        '
        Me.lblRt.BackColor = System.Drawing.Color.Red
        Me.lblRt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRt.ForeColor = System.Drawing.Color.White
        Me.lblRt.Location = New System.Drawing.Point(423, 421)
        Me.lblRt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblRt.Name = "lblRt"
        Me.lblRt.Size = New System.Drawing.Size(215, 43)
        Me.lblRt.TabIndex = 651
        Me.lblRt.Text = "La resistencia de la sección será la menor de las resistencias"
        Me.lblRt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRt.Visible = False
        '
        'txtRu
        '
        Me.txtRu.BackColor = System.Drawing.Color.White
        Me.txtRu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRu.Location = New System.Drawing.Point(933, 360)
        Me.txtRu.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRu.Name = "txtRu"
        Me.txtRu.ReadOnly = True
        Me.txtRu.Size = New System.Drawing.Size(63, 21)
        Me.txtRu.TabIndex = 650
        Me.txtRu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRu.Visible = False
        '
        'pbxRu
        '
        Me.pbxRu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxRu.Image = CType(resources.GetObject("pbxRu.Image"), System.Drawing.Image)
        Me.pbxRu.Location = New System.Drawing.Point(831, 367)
        Me.pbxRu.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxRu.Name = "pbxRu"
        Me.pbxRu.Size = New System.Drawing.Size(101, 30)
        Me.pbxRu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxRu.TabIndex = 649
        Me.pbxRu.TabStop = False
        Me.pbxRu.Visible = False
        '
        'lblResisFu
        '
        Me.lblResisFu.BackColor = System.Drawing.Color.Red
        Me.lblResisFu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResisFu.ForeColor = System.Drawing.Color.White
        Me.lblResisFu.Location = New System.Drawing.Point(585, 364)
        Me.lblResisFu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblResisFu.Name = "lblResisFu"
        Me.lblResisFu.Size = New System.Drawing.Size(224, 36)
        Me.lblResisFu.TabIndex = 648
        Me.lblResisFu.Text = "Resistencia de diseño a la falla por fractura en el área neta: efectiva"
        Me.lblResisFu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResisFu.Visible = False
        '
        'lblcmRy
        '
        Me.lblcmRy.BackColor = System.Drawing.Color.White
        Me.lblcmRy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmRy.Location = New System.Drawing.Point(377, 421)
        Me.lblcmRy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRy.Name = "lblcmRy"
        Me.lblcmRy.Size = New System.Drawing.Size(29, 21)
        Me.lblcmRy.TabIndex = 647
        Me.lblcmRy.Text = "Ton"
        Me.lblcmRy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRy.Visible = False
        '
        'txtRy
        '
        Me.txtRy.BackColor = System.Drawing.Color.White
        Me.txtRy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRy.Location = New System.Drawing.Point(313, 421)
        Me.txtRy.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRy.Name = "txtRy"
        Me.txtRy.ReadOnly = True
        Me.txtRy.Size = New System.Drawing.Size(63, 21)
        Me.txtRy.TabIndex = 646
        Me.txtRy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRy.Visible = False
        '
        'pbxRy
        '
        Me.pbxRy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxRy.Image = CType(resources.GetObject("pbxRy.Image"), System.Drawing.Image)
        Me.pbxRy.Location = New System.Drawing.Point(217, 426)
        Me.pbxRy.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxRy.Name = "pbxRy"
        Me.pbxRy.Size = New System.Drawing.Size(95, 31)
        Me.pbxRy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxRy.TabIndex = 645
        Me.pbxRy.TabStop = False
        Me.pbxRy.Visible = False
        '
        'lblU
        '
        Me.lblU.BackColor = System.Drawing.Color.Green
        Me.lblU.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU.ForeColor = System.Drawing.Color.White
        Me.lblU.Location = New System.Drawing.Point(736, 293)
        Me.lblU.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblU.Name = "lblU"
        Me.lblU.Size = New System.Drawing.Size(125, 40)
        Me.lblU.TabIndex = 641
        Me.lblU.Text = "Con el valor de X y de L se calcula U1"
        Me.lblU.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblU.Visible = False
        '
        'txtU
        '
        Me.txtU.BackColor = System.Drawing.Color.White
        Me.txtU.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtU.Location = New System.Drawing.Point(1012, 299)
        Me.txtU.Margin = New System.Windows.Forms.Padding(2)
        Me.txtU.Name = "txtU"
        Me.txtU.ReadOnly = True
        Me.txtU.Size = New System.Drawing.Size(35, 21)
        Me.txtU.TabIndex = 640
        Me.txtU.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtU.Visible = False
        '
        'pbxU
        '
        Me.pbxU.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxU.Image = CType(resources.GetObject("pbxU.Image"), System.Drawing.Image)
        Me.pbxU.Location = New System.Drawing.Point(865, 286)
        Me.pbxU.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxU.Name = "pbxU"
        Me.pbxU.Size = New System.Drawing.Size(145, 52)
        Me.pbxU.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxU.TabIndex = 639
        Me.pbxU.TabStop = False
        Me.pbxU.Visible = False
        '
        'lblX
        '
        Me.lblX.BackColor = System.Drawing.Color.Green
        Me.lblX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblX.ForeColor = System.Drawing.Color.White
        Me.lblX.Location = New System.Drawing.Point(452, 292)
        Me.lblX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblX.Name = "lblX"
        Me.lblX.Size = New System.Drawing.Size(131, 40)
        Me.lblX.TabIndex = 628
        Me.lblX.Text = "Cálculo del del valor de X del C.G."
        Me.lblX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblX.Visible = False
        '
        'lblLetreroL
        '
        Me.lblLetreroL.BackColor = System.Drawing.Color.Green
        Me.lblLetreroL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroL.ForeColor = System.Drawing.Color.White
        Me.lblLetreroL.Location = New System.Drawing.Point(454, 239)
        Me.lblLetreroL.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroL.Name = "lblLetreroL"
        Me.lblLetreroL.Size = New System.Drawing.Size(159, 24)
        Me.lblLetreroL.TabIndex = 627
        Me.lblLetreroL.Text = "Longitud de soldaduras"
        Me.lblLetreroL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroL.Visible = False
        '
        'txtw
        '
        Me.txtw.BackColor = System.Drawing.Color.White
        Me.txtw.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtw.Location = New System.Drawing.Point(941, 223)
        Me.txtw.Margin = New System.Windows.Forms.Padding(2)
        Me.txtw.Name = "txtw"
        Me.txtw.Size = New System.Drawing.Size(56, 21)
        Me.txtw.TabIndex = 624
        Me.txtw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtw.Visible = False
        '
        'lblcmw
        '
        Me.lblcmw.BackColor = System.Drawing.Color.White
        Me.lblcmw.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmw.Location = New System.Drawing.Point(998, 223)
        Me.lblcmw.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmw.Name = "lblcmw"
        Me.lblcmw.Size = New System.Drawing.Size(29, 21)
        Me.lblcmw.TabIndex = 626
        Me.lblcmw.Text = "cm"
        Me.lblcmw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmw.Visible = False
        '
        'lblw
        '
        Me.lblw.BackColor = System.Drawing.Color.White
        Me.lblw.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblw.Location = New System.Drawing.Point(905, 223)
        Me.lblw.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblw.Name = "lblw"
        Me.lblw.Size = New System.Drawing.Size(35, 21)
        Me.lblw.TabIndex = 625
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
        Me.lblLetreroW.Location = New System.Drawing.Point(768, 222)
        Me.lblLetreroW.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroW.Name = "lblLetreroW"
        Me.lblLetreroW.Size = New System.Drawing.Size(132, 24)
        Me.lblLetreroW.TabIndex = 623
        Me.lblLetreroW.Text = "Ancho de las placas"
        Me.lblLetreroW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroW.Visible = False
        '
        'lblcmX
        '
        Me.lblcmX.BackColor = System.Drawing.Color.White
        Me.lblcmX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmX.Location = New System.Drawing.Point(699, 302)
        Me.lblcmX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmX.Name = "lblcmX"
        Me.lblcmX.Size = New System.Drawing.Size(29, 21)
        Me.lblcmX.TabIndex = 622
        Me.lblcmX.Text = "cm"
        Me.lblcmX.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblcmX.Visible = False
        '
        'txte
        '
        Me.txte.BackColor = System.Drawing.Color.White
        Me.txte.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txte.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txte.Location = New System.Drawing.Point(659, 193)
        Me.txte.Margin = New System.Windows.Forms.Padding(2)
        Me.txte.Name = "txte"
        Me.txte.Size = New System.Drawing.Size(56, 21)
        Me.txte.TabIndex = 619
        Me.txte.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txte.Visible = False
        '
        'lblcme
        '
        Me.lblcme.BackColor = System.Drawing.Color.White
        Me.lblcme.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcme.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcme.Location = New System.Drawing.Point(716, 193)
        Me.lblcme.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcme.Name = "lblcme"
        Me.lblcme.Size = New System.Drawing.Size(29, 21)
        Me.lblcme.TabIndex = 621
        Me.lblcme.Text = "cm"
        Me.lblcme.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcme.Visible = False
        '
        'lble
        '
        Me.lble.BackColor = System.Drawing.Color.White
        Me.lble.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lble.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lble.Location = New System.Drawing.Point(623, 193)
        Me.lble.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lble.Name = "lble"
        Me.lble.Size = New System.Drawing.Size(35, 21)
        Me.lble.TabIndex = 620
        Me.lble.Text = "e ="
        Me.lble.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lble.Visible = False
        '
        'txtX
        '
        Me.txtX.BackColor = System.Drawing.Color.White
        Me.txtX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX.Location = New System.Drawing.Point(663, 302)
        Me.txtX.Margin = New System.Windows.Forms.Padding(2)
        Me.txtX.Name = "txtX"
        Me.txtX.ReadOnly = True
        Me.txtX.Size = New System.Drawing.Size(35, 21)
        Me.txtX.TabIndex = 618
        Me.txtX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtX.Visible = False
        '
        'lblLetreroePlaca
        '
        Me.lblLetreroePlaca.BackColor = System.Drawing.Color.Green
        Me.lblLetreroePlaca.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroePlaca.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroePlaca.ForeColor = System.Drawing.Color.White
        Me.lblLetreroePlaca.Location = New System.Drawing.Point(453, 192)
        Me.lblLetreroePlaca.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroePlaca.Name = "lblLetreroePlaca"
        Me.lblLetreroePlaca.Size = New System.Drawing.Size(160, 24)
        Me.lblLetreroePlaca.TabIndex = 617
        Me.lblLetreroePlaca.Text = "Espesor de las placas"
        Me.lblLetreroePlaca.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroePlaca.Visible = False
        '
        'txtL
        '
        Me.txtL.BackColor = System.Drawing.Color.White
        Me.txtL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtL.Location = New System.Drawing.Point(659, 237)
        Me.txtL.Margin = New System.Windows.Forms.Padding(2)
        Me.txtL.Name = "txtL"
        Me.txtL.Size = New System.Drawing.Size(56, 21)
        Me.txtL.TabIndex = 614
        Me.txtL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtL.Visible = False
        '
        'lblcmL
        '
        Me.lblcmL.BackColor = System.Drawing.Color.White
        Me.lblcmL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmL.Location = New System.Drawing.Point(716, 237)
        Me.lblcmL.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmL.Name = "lblcmL"
        Me.lblcmL.Size = New System.Drawing.Size(29, 21)
        Me.lblcmL.TabIndex = 616
        Me.lblcmL.Text = "cm"
        Me.lblcmL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmL.Visible = False
        '
        'lblL
        '
        Me.lblL.BackColor = System.Drawing.Color.White
        Me.lblL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL.Location = New System.Drawing.Point(623, 237)
        Me.lblL.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblL.Name = "lblL"
        Me.lblL.Size = New System.Drawing.Size(35, 21)
        Me.lblL.TabIndex = 615
        Me.lblL.Text = "L ="
        Me.lblL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblL.Visible = False
        '
        'pbxX
        '
        Me.pbxX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxX.Image = CType(resources.GetObject("pbxX.Image"), System.Drawing.Image)
        Me.pbxX.Location = New System.Drawing.Point(588, 289)
        Me.pbxX.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxX.Name = "pbxX"
        Me.pbxX.Size = New System.Drawing.Size(73, 48)
        Me.pbxX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxX.TabIndex = 613
        Me.pbxX.TabStop = False
        Me.pbxX.Visible = False
        '
        'lblcmta
        '
        Me.lblcmta.BackColor = System.Drawing.Color.White
        Me.lblcmta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmta.Location = New System.Drawing.Point(1002, 72)
        Me.lblcmta.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmta.Name = "lblcmta"
        Me.lblcmta.Size = New System.Drawing.Size(29, 21)
        Me.lblcmta.TabIndex = 612
        Me.lblcmta.Text = "cm"
        Me.lblcmta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmFuInt
        '
        Me.lblcmFuInt.BackColor = System.Drawing.Color.White
        Me.lblcmFuInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFuInt.Location = New System.Drawing.Point(935, 144)
        Me.lblcmFuInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFuInt.Name = "lblcmFuInt"
        Me.lblcmFuInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFuInt.TabIndex = 611
        Me.lblcmFuInt.Text = "MPa"
        Me.lblcmFuInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFuInt
        '
        Me.txtFuInt.BackColor = System.Drawing.Color.White
        Me.txtFuInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFuInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFuInt.Location = New System.Drawing.Point(888, 144)
        Me.txtFuInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFuInt.Name = "txtFuInt"
        Me.txtFuInt.ReadOnly = True
        Me.txtFuInt.Size = New System.Drawing.Size(46, 21)
        Me.txtFuInt.TabIndex = 610
        Me.txtFuInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmFyInt
        '
        Me.lblcmFyInt.BackColor = System.Drawing.Color.White
        Me.lblcmFyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFyInt.Location = New System.Drawing.Point(771, 144)
        Me.lblcmFyInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFyInt.Name = "lblcmFyInt"
        Me.lblcmFyInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFyInt.TabIndex = 609
        Me.lblcmFyInt.Text = "MPa"
        Me.lblcmFyInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFyInt
        '
        Me.txtFyInt.BackColor = System.Drawing.Color.White
        Me.txtFyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFyInt.Location = New System.Drawing.Point(724, 144)
        Me.txtFyInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFyInt.Name = "txtFyInt"
        Me.txtFyInt.ReadOnly = True
        Me.txtFyInt.Size = New System.Drawing.Size(46, 21)
        Me.txtFyInt.TabIndex = 608
        Me.txtFyInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtNombre
        '
        Me.txtNombre.BackColor = System.Drawing.Color.Yellow
        Me.txtNombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombre.Location = New System.Drawing.Point(475, 72)
        Me.txtNombre.Margin = New System.Windows.Forms.Padding(2)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.ReadOnly = True
        Me.txtNombre.Size = New System.Drawing.Size(101, 21)
        Me.txtNombre.TabIndex = 607
        Me.txtNombre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtd
        '
        Me.txtd.BackColor = System.Drawing.Color.White
        Me.txtd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtd.Location = New System.Drawing.Point(846, 72)
        Me.txtd.Margin = New System.Windows.Forms.Padding(2)
        Me.txtd.Name = "txtd"
        Me.txtd.ReadOnly = True
        Me.txtd.Size = New System.Drawing.Size(48, 21)
        Me.txtd.TabIndex = 604
        Me.txtd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmd
        '
        Me.lblcmd.BackColor = System.Drawing.Color.White
        Me.lblcmd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmd.Location = New System.Drawing.Point(896, 72)
        Me.lblcmd.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmd.Name = "lblcmd"
        Me.lblcmd.Size = New System.Drawing.Size(29, 21)
        Me.lblcmd.TabIndex = 606
        Me.lblcmd.Text = "cm"
        Me.lblcmd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbld
        '
        Me.lbld.BackColor = System.Drawing.Color.White
        Me.lbld.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbld.Location = New System.Drawing.Point(809, 72)
        Me.lbld.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbld.Name = "lbld"
        Me.lbld.Size = New System.Drawing.Size(35, 21)
        Me.lbld.TabIndex = 605
        Me.lbld.Text = "d ="
        Me.lbld.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txttp
        '
        Me.txttp.BackColor = System.Drawing.Color.White
        Me.txttp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttp.Location = New System.Drawing.Point(738, 72)
        Me.txttp.Margin = New System.Windows.Forms.Padding(2)
        Me.txttp.Name = "txttp"
        Me.txttp.ReadOnly = True
        Me.txttp.Size = New System.Drawing.Size(32, 21)
        Me.txttp.TabIndex = 587
        Me.txttp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmtp
        '
        Me.lblcmtp.BackColor = System.Drawing.Color.White
        Me.lblcmtp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmtp.Location = New System.Drawing.Point(772, 72)
        Me.lblcmtp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmtp.Name = "lblcmtp"
        Me.lblcmtp.Size = New System.Drawing.Size(29, 21)
        Me.lblcmtp.TabIndex = 603
        Me.lblcmtp.Text = "cm"
        Me.lblcmtp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltp
        '
        Me.lbltp.BackColor = System.Drawing.Color.White
        Me.lbltp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp.Location = New System.Drawing.Point(701, 72)
        Me.lbltp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbltp.Name = "lbltp"
        Me.lbltp.Size = New System.Drawing.Size(35, 21)
        Me.lbltp.TabIndex = 602
        Me.lbltp.Text = "tp ="
        Me.lbltp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtbp
        '
        Me.txtbp.BackColor = System.Drawing.Color.White
        Me.txtbp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbp.Location = New System.Drawing.Point(621, 72)
        Me.txtbp.Margin = New System.Windows.Forms.Padding(2)
        Me.txtbp.Name = "txtbp"
        Me.txtbp.ReadOnly = True
        Me.txtbp.Size = New System.Drawing.Size(38, 21)
        Me.txtbp.TabIndex = 586
        Me.txtbp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmbp
        '
        Me.lblcmbp.BackColor = System.Drawing.Color.White
        Me.lblcmbp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmbp.Location = New System.Drawing.Point(661, 72)
        Me.lblcmbp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmbp.Name = "lblcmbp"
        Me.lblcmbp.Size = New System.Drawing.Size(30, 21)
        Me.lblcmbp.TabIndex = 601
        Me.lblcmbp.Text = "cm"
        Me.lblcmbp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblbp
        '
        Me.lblbp.BackColor = System.Drawing.Color.White
        Me.lblbp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblbp.Location = New System.Drawing.Point(586, 72)
        Me.lblbp.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblbp.Name = "lblbp"
        Me.lblbp.Size = New System.Drawing.Size(35, 21)
        Me.lblbp.TabIndex = 600
        Me.lblbp.Text = "bp ="
        Me.lblbp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAg
        '
        Me.lblAg.BackColor = System.Drawing.Color.White
        Me.lblAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAg.Location = New System.Drawing.Point(528, 132)
        Me.lblAg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblAg.Name = "lblAg"
        Me.lblAg.Size = New System.Drawing.Size(35, 21)
        Me.lblAg.TabIndex = 599
        Me.lblAg.Text = "Ag ="
        Me.lblAg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmFu
        '
        Me.lblcmFu.BackColor = System.Drawing.Color.White
        Me.lblcmFu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFu.Location = New System.Drawing.Point(935, 122)
        Me.lblcmFu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFu.Name = "lblcmFu"
        Me.lblcmFu.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFu.TabIndex = 598
        Me.lblcmFu.Text = "kg/cm2"
        Me.lblcmFu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFu
        '
        Me.txtFu.BackColor = System.Drawing.Color.White
        Me.txtFu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFu.Location = New System.Drawing.Point(888, 122)
        Me.txtFu.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFu.Name = "txtFu"
        Me.txtFu.ReadOnly = True
        Me.txtFu.Size = New System.Drawing.Size(46, 21)
        Me.txtFu.TabIndex = 591
        Me.txtFu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFu
        '
        Me.lblFu.BackColor = System.Drawing.Color.White
        Me.lblFu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFu.Location = New System.Drawing.Point(851, 132)
        Me.lblFu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFu.Name = "lblFu"
        Me.lblFu.Size = New System.Drawing.Size(35, 21)
        Me.lblFu.TabIndex = 597
        Me.lblFu.Text = "Fu ="
        Me.lblFu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmFy
        '
        Me.lblcmFy.BackColor = System.Drawing.Color.White
        Me.lblcmFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmFy.Location = New System.Drawing.Point(771, 122)
        Me.lblcmFy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmFy.Name = "lblcmFy"
        Me.lblcmFy.Size = New System.Drawing.Size(50, 21)
        Me.lblcmFy.TabIndex = 596
        Me.lblcmFy.Text = "kg/cm2"
        Me.lblcmFy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFy
        '
        Me.txtFy.BackColor = System.Drawing.Color.White
        Me.txtFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFy.Location = New System.Drawing.Point(724, 122)
        Me.txtFy.Margin = New System.Windows.Forms.Padding(2)
        Me.txtFy.Name = "txtFy"
        Me.txtFy.ReadOnly = True
        Me.txtFy.Size = New System.Drawing.Size(46, 21)
        Me.txtFy.TabIndex = 590
        Me.txtFy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFy
        '
        Me.lblFy.BackColor = System.Drawing.Color.White
        Me.lblFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFy.Location = New System.Drawing.Point(687, 132)
        Me.lblFy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFy.Name = "lblFy"
        Me.lblFy.Size = New System.Drawing.Size(35, 21)
        Me.lblFy.TabIndex = 595
        Me.lblFy.Text = "Fy ="
        Me.lblFy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmAg
        '
        Me.lblcmAg.BackColor = System.Drawing.Color.White
        Me.lblcmAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmAg.Location = New System.Drawing.Point(615, 132)
        Me.lblcmAg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmAg.Name = "lblcmAg"
        Me.lblcmAg.Size = New System.Drawing.Size(35, 21)
        Me.lblcmAg.TabIndex = 594
        Me.lblcmAg.Text = "cm2"
        Me.lblcmAg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtAg
        '
        Me.txtAg.BackColor = System.Drawing.Color.White
        Me.txtAg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAg.Location = New System.Drawing.Point(565, 132)
        Me.txtAg.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAg.Name = "txtAg"
        Me.txtAg.ReadOnly = True
        Me.txtAg.Size = New System.Drawing.Size(48, 21)
        Me.txtAg.TabIndex = 589
        Me.txtAg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtta
        '
        Me.txtta.BackColor = System.Drawing.Color.White
        Me.txtta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtta.Location = New System.Drawing.Point(968, 72)
        Me.txtta.Margin = New System.Windows.Forms.Padding(2)
        Me.txtta.Name = "txtta"
        Me.txtta.ReadOnly = True
        Me.txtta.Size = New System.Drawing.Size(32, 21)
        Me.txtta.TabIndex = 588
        Me.txtta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblta
        '
        Me.lblta.BackColor = System.Drawing.Color.White
        Me.lblta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblta.Location = New System.Drawing.Point(932, 72)
        Me.lblta.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblta.Name = "lblta"
        Me.lblta.Size = New System.Drawing.Size(35, 21)
        Me.lblta.TabIndex = 593
        Me.lblta.Text = "ta ="
        Me.lblta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLetreroDatos
        '
        Me.lblLetreroDatos.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.lblLetreroDatos.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroDatos.ForeColor = System.Drawing.Color.White
        Me.lblLetreroDatos.Location = New System.Drawing.Point(521, 19)
        Me.lblLetreroDatos.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroDatos.Name = "lblLetreroDatos"
        Me.lblLetreroDatos.Size = New System.Drawing.Size(439, 38)
        Me.lblLetreroDatos.TabIndex = 592
        Me.lblLetreroDatos.Text = "Procedimiento para calcular la Resistencia a Tensión de una sección IR conectada " & _
    "con un par de placas en el alma"
        Me.lblLetreroDatos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbxImagen
        '
        Me.pbxImagen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxImagen.Image = CType(resources.GetObject("pbxImagen.Image"), System.Drawing.Image)
        Me.pbxImagen.Location = New System.Drawing.Point(10, 19)
        Me.pbxImagen.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxImagen.Name = "pbxImagen"
        Me.pbxImagen.Size = New System.Drawing.Size(426, 316)
        Me.pbxImagen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxImagen.TabIndex = 585
        Me.pbxImagen.TabStop = False
        '
        'frmAlmaSoldadaAISC2016
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1054, 484)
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
        Me.Controls.Add(Me.pbxU)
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
        Me.Name = "frmAlmaSoldadaAISC2016"
        Me.Text = "frmAlmaSoldadaAISC2016"
        CType(Me.pbxAe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxRu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxRy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
    Friend WithEvents lblU As System.Windows.Forms.Label
    Friend WithEvents txtU As System.Windows.Forms.TextBox
    Friend WithEvents pbxU As System.Windows.Forms.PictureBox
    Friend WithEvents lblX As System.Windows.Forms.Label
    Friend WithEvents lblLetreroL As System.Windows.Forms.Label
    Friend WithEvents txtw As System.Windows.Forms.TextBox
    Friend WithEvents lblcmw As System.Windows.Forms.Label
    Friend WithEvents lblw As System.Windows.Forms.Label
    Friend WithEvents lblLetreroW As System.Windows.Forms.Label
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
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAceros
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAceros))
        Me.pbxTabla = New System.Windows.Forms.PictureBox()
        Me.btnTabla = New System.Windows.Forms.Button()
        Me.pbxTR = New System.Windows.Forms.PictureBox()
        Me.pbxOS = New System.Windows.Forms.PictureBox()
        Me.pbxOC = New System.Windows.Forms.PictureBox()
        Me.pbxOR = New System.Windows.Forms.PictureBox()
        Me.pbxLI = New System.Windows.Forms.PictureBox()
        Me.pbxCE = New System.Windows.Forms.PictureBox()
        Me.pbxIS = New System.Windows.Forms.PictureBox()
        Me.pbxTextoPerfil = New System.Windows.Forms.PictureBox()
        Me.pbxIR = New System.Windows.Forms.PictureBox()
        Me.txtAcero2 = New System.Windows.Forms.TextBox()
        Me.txtAcero1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.gbxBotones = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnOR = New System.Windows.Forms.Button()
        Me.btnIR = New System.Windows.Forms.Button()
        Me.btnLI = New System.Windows.Forms.Button()
        Me.btnCE = New System.Windows.Forms.Button()
        Me.btnOS = New System.Windows.Forms.Button()
        Me.btnTR = New System.Windows.Forms.Button()
        Me.btnIS = New System.Windows.Forms.Button()
        Me.btnOC = New System.Windows.Forms.Button()
        Me.lblFy1 = New System.Windows.Forms.Label()
        Me.lblFu1 = New System.Windows.Forms.Label()
        Me.txtFy1 = New System.Windows.Forms.TextBox()
        Me.txtFu1 = New System.Windows.Forms.TextBox()
        Me.txtFu2 = New System.Windows.Forms.TextBox()
        Me.txtFy2 = New System.Windows.Forms.TextBox()
        Me.lblFu2 = New System.Windows.Forms.Label()
        Me.lblFy2 = New System.Windows.Forms.Label()
        Me.pbxFotoOC = New System.Windows.Forms.PictureBox()
        Me.pbxTabla2 = New System.Windows.Forms.PictureBox()
        Me.pbxFotoOS = New System.Windows.Forms.PictureBox()
        Me.pbxFotoIR = New System.Windows.Forms.PictureBox()
        Me.pbxFotoOR = New System.Windows.Forms.PictureBox()
        Me.pbxFotoLI = New System.Windows.Forms.PictureBox()
        Me.pbxFotoT = New System.Windows.Forms.PictureBox()
        Me.pbxFotoCE = New System.Windows.Forms.PictureBox()
        Me.pbxFotoIE = New System.Windows.Forms.PictureBox()
        Me.pbxLogo1 = New System.Windows.Forms.PictureBox()
        Me.lblCortesia1 = New System.Windows.Forms.Label()
        Me.pbxLogoGrupoArquitectura = New System.Windows.Forms.PictureBox()
        Me.pbxLogoNielsen = New System.Windows.Forms.PictureBox()
        Me.pbxLogoTrade = New System.Windows.Forms.PictureBox()
        Me.pbxLogoAlonso = New System.Windows.Forms.PictureBox()
        Me.pbxLogoSolana = New System.Windows.Forms.PictureBox()
        Me.pbxLogoGerdau = New System.Windows.Forms.PictureBox()
        Me.txtFy2Int = New System.Windows.Forms.TextBox()
        Me.txtFy1Int = New System.Windows.Forms.TextBox()
        Me.txtFu2Int = New System.Windows.Forms.TextBox()
        Me.txtFu1Int = New System.Windows.Forms.TextBox()
        CType(Me.pbxTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxOS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxOC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxOR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxCE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxIS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTextoPerfil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxIR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxBotones.SuspendLayout()
        CType(Me.pbxFotoOC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxTabla2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFotoOS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFotoIR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFotoOR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFotoLI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFotoT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFotoCE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFotoIE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLogo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLogoGrupoArquitectura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLogoNielsen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLogoTrade, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLogoAlonso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLogoSolana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLogoGerdau, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbxTabla
        '
        Me.pbxTabla.Image = CType(resources.GetObject("pbxTabla.Image"), System.Drawing.Image)
        Me.pbxTabla.Location = New System.Drawing.Point(472, 13)
        Me.pbxTabla.Name = "pbxTabla"
        Me.pbxTabla.Size = New System.Drawing.Size(610, 493)
        Me.pbxTabla.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxTabla.TabIndex = 55
        Me.pbxTabla.TabStop = False
        Me.pbxTabla.Visible = False
        '
        'btnTabla
        '
        Me.btnTabla.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnTabla.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTabla.ForeColor = System.Drawing.Color.White
        Me.btnTabla.Location = New System.Drawing.Point(773, 585)
        Me.btnTabla.Name = "btnTabla"
        Me.btnTabla.Size = New System.Drawing.Size(124, 45)
        Me.btnTabla.TabIndex = 54
        Me.btnTabla.Text = "Tabla de perfiles y aceros"
        Me.btnTabla.UseVisualStyleBackColor = False
        '
        'pbxTR
        '
        Me.pbxTR.Image = CType(resources.GetObject("pbxTR.Image"), System.Drawing.Image)
        Me.pbxTR.Location = New System.Drawing.Point(773, 650)
        Me.pbxTR.Name = "pbxTR"
        Me.pbxTR.Size = New System.Drawing.Size(10, 10)
        Me.pbxTR.TabIndex = 53
        Me.pbxTR.TabStop = False
        Me.pbxTR.Visible = False
        '
        'pbxOS
        '
        Me.pbxOS.Image = CType(resources.GetObject("pbxOS.Image"), System.Drawing.Image)
        Me.pbxOS.Location = New System.Drawing.Point(736, 650)
        Me.pbxOS.Name = "pbxOS"
        Me.pbxOS.Size = New System.Drawing.Size(10, 10)
        Me.pbxOS.TabIndex = 52
        Me.pbxOS.TabStop = False
        Me.pbxOS.Visible = False
        '
        'pbxOC
        '
        Me.pbxOC.Image = CType(resources.GetObject("pbxOC.Image"), System.Drawing.Image)
        Me.pbxOC.Location = New System.Drawing.Point(699, 650)
        Me.pbxOC.Name = "pbxOC"
        Me.pbxOC.Size = New System.Drawing.Size(10, 10)
        Me.pbxOC.TabIndex = 51
        Me.pbxOC.TabStop = False
        Me.pbxOC.Visible = False
        '
        'pbxOR
        '
        Me.pbxOR.Image = CType(resources.GetObject("pbxOR.Image"), System.Drawing.Image)
        Me.pbxOR.Location = New System.Drawing.Point(662, 650)
        Me.pbxOR.Name = "pbxOR"
        Me.pbxOR.Size = New System.Drawing.Size(10, 10)
        Me.pbxOR.TabIndex = 50
        Me.pbxOR.TabStop = False
        Me.pbxOR.Visible = False
        '
        'pbxLI
        '
        Me.pbxLI.Image = CType(resources.GetObject("pbxLI.Image"), System.Drawing.Image)
        Me.pbxLI.Location = New System.Drawing.Point(632, 650)
        Me.pbxLI.Name = "pbxLI"
        Me.pbxLI.Size = New System.Drawing.Size(10, 10)
        Me.pbxLI.TabIndex = 49
        Me.pbxLI.TabStop = False
        Me.pbxLI.Visible = False
        '
        'pbxCE
        '
        Me.pbxCE.Image = CType(resources.GetObject("pbxCE.Image"), System.Drawing.Image)
        Me.pbxCE.Location = New System.Drawing.Point(578, 650)
        Me.pbxCE.Name = "pbxCE"
        Me.pbxCE.Size = New System.Drawing.Size(10, 10)
        Me.pbxCE.TabIndex = 48
        Me.pbxCE.TabStop = False
        Me.pbxCE.Visible = False
        '
        'pbxIS
        '
        Me.pbxIS.Image = CType(resources.GetObject("pbxIS.Image"), System.Drawing.Image)
        Me.pbxIS.Location = New System.Drawing.Point(535, 650)
        Me.pbxIS.Name = "pbxIS"
        Me.pbxIS.Size = New System.Drawing.Size(10, 10)
        Me.pbxIS.TabIndex = 47
        Me.pbxIS.TabStop = False
        Me.pbxIS.Visible = False
        '
        'pbxTextoPerfil
        '
        Me.pbxTextoPerfil.ErrorImage = Nothing
        Me.pbxTextoPerfil.Image = CType(resources.GetObject("pbxTextoPerfil.Image"), System.Drawing.Image)
        Me.pbxTextoPerfil.Location = New System.Drawing.Point(0, 192)
        Me.pbxTextoPerfil.Name = "pbxTextoPerfil"
        Me.pbxTextoPerfil.Size = New System.Drawing.Size(466, 412)
        Me.pbxTextoPerfil.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxTextoPerfil.TabIndex = 46
        Me.pbxTextoPerfil.TabStop = False
        Me.pbxTextoPerfil.Visible = False
        '
        'pbxIR
        '
        Me.pbxIR.ErrorImage = Nothing
        Me.pbxIR.Image = CType(resources.GetObject("pbxIR.Image"), System.Drawing.Image)
        Me.pbxIR.InitialImage = Nothing
        Me.pbxIR.Location = New System.Drawing.Point(507, 647)
        Me.pbxIR.Name = "pbxIR"
        Me.pbxIR.Size = New System.Drawing.Size(10, 10)
        Me.pbxIR.TabIndex = 45
        Me.pbxIR.TabStop = False
        Me.pbxIR.Visible = False
        '
        'txtAcero2
        '
        Me.txtAcero2.BackColor = System.Drawing.Color.White
        Me.txtAcero2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAcero2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAcero2.Location = New System.Drawing.Point(379, 26)
        Me.txtAcero2.Name = "txtAcero2"
        Me.txtAcero2.ReadOnly = True
        Me.txtAcero2.Size = New System.Drawing.Size(84, 21)
        Me.txtAcero2.TabIndex = 44
        Me.txtAcero2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAcero1
        '
        Me.txtAcero1.BackColor = System.Drawing.Color.White
        Me.txtAcero1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAcero1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAcero1.Location = New System.Drawing.Point(281, 26)
        Me.txtAcero1.Name = "txtAcero1"
        Me.txtAcero1.ReadOnly = True
        Me.txtAcero1.Size = New System.Drawing.Size(84, 21)
        Me.txtAcero1.TabIndex = 43
        Me.txtAcero1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(307, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(111, 18)
        Me.Label10.TabIndex = 42
        Me.Label10.Text = "Tipo de acero"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Olive
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(116, 617)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(229, 32)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "Escoge un perfil para conocerlo"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbxBotones
        '
        Me.gbxBotones.BackColor = System.Drawing.Color.Olive
        Me.gbxBotones.Controls.Add(Me.Label9)
        Me.gbxBotones.Controls.Add(Me.Label8)
        Me.gbxBotones.Controls.Add(Me.Label7)
        Me.gbxBotones.Controls.Add(Me.Label6)
        Me.gbxBotones.Controls.Add(Me.Label5)
        Me.gbxBotones.Controls.Add(Me.Label4)
        Me.gbxBotones.Controls.Add(Me.Label3)
        Me.gbxBotones.Controls.Add(Me.Label2)
        Me.gbxBotones.Controls.Add(Me.btnOR)
        Me.gbxBotones.Controls.Add(Me.btnIR)
        Me.gbxBotones.Controls.Add(Me.btnLI)
        Me.gbxBotones.Controls.Add(Me.btnCE)
        Me.gbxBotones.Controls.Add(Me.btnOS)
        Me.gbxBotones.Controls.Add(Me.btnTR)
        Me.gbxBotones.Controls.Add(Me.btnIS)
        Me.gbxBotones.Controls.Add(Me.btnOC)
        Me.gbxBotones.Location = New System.Drawing.Point(2, 9)
        Me.gbxBotones.Name = "gbxBotones"
        Me.gbxBotones.Size = New System.Drawing.Size(268, 176)
        Me.gbxBotones.TabIndex = 40
        Me.gbxBotones.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(218, 152)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(27, 16)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "TR"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(154, 153)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(27, 16)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "OS"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(89, 153)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(27, 16)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "OC"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(23, 153)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 16)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "OR"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(222, 74)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 16)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "LI"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(154, 74)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 16)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "CE"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(91, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 16)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "IS"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(26, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 16)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "IR"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnOR
        '
        Me.btnOR.AutoSize = True
        Me.btnOR.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnOR.Image = CType(resources.GetObject("btnOR.Image"), System.Drawing.Image)
        Me.btnOR.Location = New System.Drawing.Point(7, 91)
        Me.btnOR.Name = "btnOR"
        Me.btnOR.Size = New System.Drawing.Size(59, 59)
        Me.btnOR.TabIndex = 7
        Me.btnOR.UseVisualStyleBackColor = True
        '
        'btnIR
        '
        Me.btnIR.AutoSize = True
        Me.btnIR.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnIR.Image = CType(resources.GetObject("btnIR.Image"), System.Drawing.Image)
        Me.btnIR.Location = New System.Drawing.Point(7, 12)
        Me.btnIR.Name = "btnIR"
        Me.btnIR.Size = New System.Drawing.Size(59, 59)
        Me.btnIR.TabIndex = 4
        Me.btnIR.UseVisualStyleBackColor = True
        '
        'btnLI
        '
        Me.btnLI.AutoSize = True
        Me.btnLI.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnLI.Image = CType(resources.GetObject("btnLI.Image"), System.Drawing.Image)
        Me.btnLI.Location = New System.Drawing.Point(201, 12)
        Me.btnLI.Name = "btnLI"
        Me.btnLI.Size = New System.Drawing.Size(59, 59)
        Me.btnLI.TabIndex = 5
        Me.btnLI.UseVisualStyleBackColor = True
        '
        'btnCE
        '
        Me.btnCE.AutoSize = True
        Me.btnCE.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnCE.Image = CType(resources.GetObject("btnCE.Image"), System.Drawing.Image)
        Me.btnCE.Location = New System.Drawing.Point(136, 12)
        Me.btnCE.Name = "btnCE"
        Me.btnCE.Size = New System.Drawing.Size(59, 59)
        Me.btnCE.TabIndex = 6
        Me.btnCE.UseVisualStyleBackColor = True
        '
        'btnOS
        '
        Me.btnOS.AutoSize = True
        Me.btnOS.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnOS.Image = CType(resources.GetObject("btnOS.Image"), System.Drawing.Image)
        Me.btnOS.Location = New System.Drawing.Point(136, 91)
        Me.btnOS.Name = "btnOS"
        Me.btnOS.Size = New System.Drawing.Size(59, 59)
        Me.btnOS.TabIndex = 8
        Me.btnOS.UseVisualStyleBackColor = True
        '
        'btnTR
        '
        Me.btnTR.AutoSize = True
        Me.btnTR.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnTR.Image = CType(resources.GetObject("btnTR.Image"), System.Drawing.Image)
        Me.btnTR.Location = New System.Drawing.Point(201, 91)
        Me.btnTR.Name = "btnTR"
        Me.btnTR.Size = New System.Drawing.Size(59, 59)
        Me.btnTR.TabIndex = 9
        Me.btnTR.UseVisualStyleBackColor = True
        '
        'btnIS
        '
        Me.btnIS.AutoSize = True
        Me.btnIS.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnIS.Image = CType(resources.GetObject("btnIS.Image"), System.Drawing.Image)
        Me.btnIS.Location = New System.Drawing.Point(71, 12)
        Me.btnIS.Name = "btnIS"
        Me.btnIS.Size = New System.Drawing.Size(59, 59)
        Me.btnIS.TabIndex = 11
        Me.btnIS.UseVisualStyleBackColor = True
        '
        'btnOC
        '
        Me.btnOC.AutoSize = True
        Me.btnOC.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnOC.Image = CType(resources.GetObject("btnOC.Image"), System.Drawing.Image)
        Me.btnOC.Location = New System.Drawing.Point(71, 91)
        Me.btnOC.Name = "btnOC"
        Me.btnOC.Size = New System.Drawing.Size(59, 59)
        Me.btnOC.TabIndex = 10
        Me.btnOC.UseVisualStyleBackColor = True
        '
        'lblFy1
        '
        Me.lblFy1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFy1.Location = New System.Drawing.Point(301, 49)
        Me.lblFy1.Name = "lblFy1"
        Me.lblFy1.Size = New System.Drawing.Size(49, 18)
        Me.lblFy1.TabIndex = 58
        Me.lblFy1.Text = "Fy"
        Me.lblFy1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFu1
        '
        Me.lblFu1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFu1.Location = New System.Drawing.Point(301, 117)
        Me.lblFu1.Name = "lblFu1"
        Me.lblFu1.Size = New System.Drawing.Size(49, 18)
        Me.lblFu1.TabIndex = 59
        Me.lblFu1.Text = "Fu"
        Me.lblFu1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFy1
        '
        Me.txtFy1.BackColor = System.Drawing.Color.White
        Me.txtFy1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFy1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFy1.Location = New System.Drawing.Point(281, 70)
        Me.txtFy1.Name = "txtFy1"
        Me.txtFy1.ReadOnly = True
        Me.txtFy1.Size = New System.Drawing.Size(84, 21)
        Me.txtFy1.TabIndex = 60
        Me.txtFy1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFu1
        '
        Me.txtFu1.BackColor = System.Drawing.Color.White
        Me.txtFu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFu1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFu1.Location = New System.Drawing.Point(281, 139)
        Me.txtFu1.Name = "txtFu1"
        Me.txtFu1.ReadOnly = True
        Me.txtFu1.Size = New System.Drawing.Size(84, 21)
        Me.txtFu1.TabIndex = 61
        Me.txtFu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFu2
        '
        Me.txtFu2.BackColor = System.Drawing.Color.White
        Me.txtFu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFu2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFu2.Location = New System.Drawing.Point(380, 139)
        Me.txtFu2.Name = "txtFu2"
        Me.txtFu2.ReadOnly = True
        Me.txtFu2.Size = New System.Drawing.Size(84, 21)
        Me.txtFu2.TabIndex = 65
        Me.txtFu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFy2
        '
        Me.txtFy2.BackColor = System.Drawing.Color.White
        Me.txtFy2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFy2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFy2.Location = New System.Drawing.Point(380, 70)
        Me.txtFy2.Name = "txtFy2"
        Me.txtFy2.ReadOnly = True
        Me.txtFy2.Size = New System.Drawing.Size(84, 21)
        Me.txtFy2.TabIndex = 64
        Me.txtFy2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFu2
        '
        Me.lblFu2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFu2.Location = New System.Drawing.Point(400, 117)
        Me.lblFu2.Name = "lblFu2"
        Me.lblFu2.Size = New System.Drawing.Size(49, 18)
        Me.lblFu2.TabIndex = 63
        Me.lblFu2.Text = "Fu"
        Me.lblFu2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFy2
        '
        Me.lblFy2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFy2.Location = New System.Drawing.Point(400, 49)
        Me.lblFy2.Name = "lblFy2"
        Me.lblFy2.Size = New System.Drawing.Size(49, 18)
        Me.lblFy2.TabIndex = 62
        Me.lblFy2.Text = "Fy"
        Me.lblFy2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbxFotoOC
        '
        Me.pbxFotoOC.ErrorImage = Nothing
        Me.pbxFotoOC.Image = CType(resources.GetObject("pbxFotoOC.Image"), System.Drawing.Image)
        Me.pbxFotoOC.InitialImage = Nothing
        Me.pbxFotoOC.Location = New System.Drawing.Point(943, 619)
        Me.pbxFotoOC.Name = "pbxFotoOC"
        Me.pbxFotoOC.Size = New System.Drawing.Size(10, 10)
        Me.pbxFotoOC.TabIndex = 66
        Me.pbxFotoOC.TabStop = False
        Me.pbxFotoOC.Visible = False
        '
        'pbxTabla2
        '
        Me.pbxTabla2.Image = CType(resources.GetObject("pbxTabla2.Image"), System.Drawing.Image)
        Me.pbxTabla2.Location = New System.Drawing.Point(821, 647)
        Me.pbxTabla2.Name = "pbxTabla2"
        Me.pbxTabla2.Size = New System.Drawing.Size(10, 10)
        Me.pbxTabla2.TabIndex = 67
        Me.pbxTabla2.TabStop = False
        Me.pbxTabla2.Visible = False
        '
        'pbxFotoOS
        '
        Me.pbxFotoOS.ErrorImage = Nothing
        Me.pbxFotoOS.Image = CType(resources.GetObject("pbxFotoOS.Image"), System.Drawing.Image)
        Me.pbxFotoOS.InitialImage = Nothing
        Me.pbxFotoOS.Location = New System.Drawing.Point(987, 620)
        Me.pbxFotoOS.Name = "pbxFotoOS"
        Me.pbxFotoOS.Size = New System.Drawing.Size(10, 10)
        Me.pbxFotoOS.TabIndex = 68
        Me.pbxFotoOS.TabStop = False
        Me.pbxFotoOS.Visible = False
        '
        'pbxFotoIR
        '
        Me.pbxFotoIR.ErrorImage = Nothing
        Me.pbxFotoIR.Image = CType(resources.GetObject("pbxFotoIR.Image"), System.Drawing.Image)
        Me.pbxFotoIR.InitialImage = Nothing
        Me.pbxFotoIR.Location = New System.Drawing.Point(1030, 620)
        Me.pbxFotoIR.Name = "pbxFotoIR"
        Me.pbxFotoIR.Size = New System.Drawing.Size(10, 10)
        Me.pbxFotoIR.TabIndex = 69
        Me.pbxFotoIR.TabStop = False
        Me.pbxFotoIR.Visible = False
        '
        'pbxFotoOR
        '
        Me.pbxFotoOR.ErrorImage = Nothing
        Me.pbxFotoOR.Image = CType(resources.GetObject("pbxFotoOR.Image"), System.Drawing.Image)
        Me.pbxFotoOR.InitialImage = Nothing
        Me.pbxFotoOR.Location = New System.Drawing.Point(1074, 620)
        Me.pbxFotoOR.Name = "pbxFotoOR"
        Me.pbxFotoOR.Size = New System.Drawing.Size(10, 10)
        Me.pbxFotoOR.TabIndex = 70
        Me.pbxFotoOR.TabStop = False
        Me.pbxFotoOR.Visible = False
        '
        'pbxFotoLI
        '
        Me.pbxFotoLI.ErrorImage = Nothing
        Me.pbxFotoLI.Image = CType(resources.GetObject("pbxFotoLI.Image"), System.Drawing.Image)
        Me.pbxFotoLI.InitialImage = Nothing
        Me.pbxFotoLI.Location = New System.Drawing.Point(959, 594)
        Me.pbxFotoLI.Name = "pbxFotoLI"
        Me.pbxFotoLI.Size = New System.Drawing.Size(10, 10)
        Me.pbxFotoLI.TabIndex = 71
        Me.pbxFotoLI.TabStop = False
        Me.pbxFotoLI.Visible = False
        '
        'pbxFotoT
        '
        Me.pbxFotoT.ErrorImage = Nothing
        Me.pbxFotoT.Image = CType(resources.GetObject("pbxFotoT.Image"), System.Drawing.Image)
        Me.pbxFotoT.InitialImage = Nothing
        Me.pbxFotoT.Location = New System.Drawing.Point(998, 594)
        Me.pbxFotoT.Name = "pbxFotoT"
        Me.pbxFotoT.Size = New System.Drawing.Size(10, 10)
        Me.pbxFotoT.TabIndex = 72
        Me.pbxFotoT.TabStop = False
        Me.pbxFotoT.Visible = False
        '
        'pbxFotoCE
        '
        Me.pbxFotoCE.ErrorImage = Nothing
        Me.pbxFotoCE.Image = CType(resources.GetObject("pbxFotoCE.Image"), System.Drawing.Image)
        Me.pbxFotoCE.InitialImage = Nothing
        Me.pbxFotoCE.Location = New System.Drawing.Point(1044, 594)
        Me.pbxFotoCE.Name = "pbxFotoCE"
        Me.pbxFotoCE.Size = New System.Drawing.Size(10, 10)
        Me.pbxFotoCE.TabIndex = 73
        Me.pbxFotoCE.TabStop = False
        Me.pbxFotoCE.Visible = False
        '
        'pbxFotoIE
        '
        Me.pbxFotoIE.ErrorImage = Nothing
        Me.pbxFotoIE.Image = CType(resources.GetObject("pbxFotoIE.Image"), System.Drawing.Image)
        Me.pbxFotoIE.InitialImage = Nothing
        Me.pbxFotoIE.Location = New System.Drawing.Point(507, 631)
        Me.pbxFotoIE.Name = "pbxFotoIE"
        Me.pbxFotoIE.Size = New System.Drawing.Size(10, 10)
        Me.pbxFotoIE.TabIndex = 74
        Me.pbxFotoIE.TabStop = False
        Me.pbxFotoIE.Visible = False
        '
        'pbxLogo1
        '
        Me.pbxLogo1.Location = New System.Drawing.Point(599, 550)
        Me.pbxLogo1.Name = "pbxLogo1"
        Me.pbxLogo1.Size = New System.Drawing.Size(122, 30)
        Me.pbxLogo1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLogo1.TabIndex = 76
        Me.pbxLogo1.TabStop = False
        Me.pbxLogo1.Visible = False
        '
        'lblCortesia1
        '
        Me.lblCortesia1.AutoSize = True
        Me.lblCortesia1.BackColor = System.Drawing.Color.Silver
        Me.lblCortesia1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCortesia1.Location = New System.Drawing.Point(579, 523)
        Me.lblCortesia1.Name = "lblCortesia1"
        Me.lblCortesia1.Size = New System.Drawing.Size(171, 16)
        Me.lblCortesia1.TabIndex = 75
        Me.lblCortesia1.Text = "Imagen proporcionada por:"
        Me.lblCortesia1.Visible = False
        '
        'pbxLogoGrupoArquitectura
        '
        Me.pbxLogoGrupoArquitectura.Image = CType(resources.GetObject("pbxLogoGrupoArquitectura.Image"), System.Drawing.Image)
        Me.pbxLogoGrupoArquitectura.Location = New System.Drawing.Point(1062, 594)
        Me.pbxLogoGrupoArquitectura.Name = "pbxLogoGrupoArquitectura"
        Me.pbxLogoGrupoArquitectura.Size = New System.Drawing.Size(10, 10)
        Me.pbxLogoGrupoArquitectura.TabIndex = 77
        Me.pbxLogoGrupoArquitectura.TabStop = False
        Me.pbxLogoGrupoArquitectura.Visible = False
        '
        'pbxLogoNielsen
        '
        Me.pbxLogoNielsen.Image = CType(resources.GetObject("pbxLogoNielsen.Image"), System.Drawing.Image)
        Me.pbxLogoNielsen.Location = New System.Drawing.Point(1062, 640)
        Me.pbxLogoNielsen.Name = "pbxLogoNielsen"
        Me.pbxLogoNielsen.Size = New System.Drawing.Size(10, 10)
        Me.pbxLogoNielsen.TabIndex = 78
        Me.pbxLogoNielsen.TabStop = False
        Me.pbxLogoNielsen.Visible = False
        '
        'pbxLogoTrade
        '
        Me.pbxLogoTrade.Image = CType(resources.GetObject("pbxLogoTrade.Image"), System.Drawing.Image)
        Me.pbxLogoTrade.Location = New System.Drawing.Point(1034, 640)
        Me.pbxLogoTrade.Name = "pbxLogoTrade"
        Me.pbxLogoTrade.Size = New System.Drawing.Size(10, 10)
        Me.pbxLogoTrade.TabIndex = 79
        Me.pbxLogoTrade.TabStop = False
        Me.pbxLogoTrade.Visible = False
        '
        'pbxLogoAlonso
        '
        Me.pbxLogoAlonso.Image = CType(resources.GetObject("pbxLogoAlonso.Image"), System.Drawing.Image)
        Me.pbxLogoAlonso.Location = New System.Drawing.Point(998, 639)
        Me.pbxLogoAlonso.Name = "pbxLogoAlonso"
        Me.pbxLogoAlonso.Size = New System.Drawing.Size(10, 10)
        Me.pbxLogoAlonso.TabIndex = 80
        Me.pbxLogoAlonso.TabStop = False
        Me.pbxLogoAlonso.Visible = False
        '
        'pbxLogoSolana
        '
        Me.pbxLogoSolana.Image = CType(resources.GetObject("pbxLogoSolana.Image"), System.Drawing.Image)
        Me.pbxLogoSolana.Location = New System.Drawing.Point(970, 640)
        Me.pbxLogoSolana.Name = "pbxLogoSolana"
        Me.pbxLogoSolana.Size = New System.Drawing.Size(10, 10)
        Me.pbxLogoSolana.TabIndex = 81
        Me.pbxLogoSolana.TabStop = False
        Me.pbxLogoSolana.Visible = False
        '
        'pbxLogoGerdau
        '
        Me.pbxLogoGerdau.Image = CType(resources.GetObject("pbxLogoGerdau.Image"), System.Drawing.Image)
        Me.pbxLogoGerdau.Location = New System.Drawing.Point(945, 639)
        Me.pbxLogoGerdau.Name = "pbxLogoGerdau"
        Me.pbxLogoGerdau.Size = New System.Drawing.Size(10, 10)
        Me.pbxLogoGerdau.TabIndex = 82
        Me.pbxLogoGerdau.TabStop = False
        Me.pbxLogoGerdau.Visible = False
        '
        'txtFy2Int
        '
        Me.txtFy2Int.BackColor = System.Drawing.Color.White
        Me.txtFy2Int.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFy2Int.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFy2Int.Location = New System.Drawing.Point(380, 94)
        Me.txtFy2Int.Name = "txtFy2Int"
        Me.txtFy2Int.ReadOnly = True
        Me.txtFy2Int.Size = New System.Drawing.Size(84, 21)
        Me.txtFy2Int.TabIndex = 84
        Me.txtFy2Int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFy1Int
        '
        Me.txtFy1Int.BackColor = System.Drawing.Color.White
        Me.txtFy1Int.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFy1Int.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFy1Int.Location = New System.Drawing.Point(281, 94)
        Me.txtFy1Int.Name = "txtFy1Int"
        Me.txtFy1Int.ReadOnly = True
        Me.txtFy1Int.Size = New System.Drawing.Size(84, 21)
        Me.txtFy1Int.TabIndex = 83
        Me.txtFy1Int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFu2Int
        '
        Me.txtFu2Int.BackColor = System.Drawing.Color.White
        Me.txtFu2Int.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFu2Int.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFu2Int.Location = New System.Drawing.Point(380, 162)
        Me.txtFu2Int.Name = "txtFu2Int"
        Me.txtFu2Int.ReadOnly = True
        Me.txtFu2Int.Size = New System.Drawing.Size(84, 21)
        Me.txtFu2Int.TabIndex = 86
        Me.txtFu2Int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFu1Int
        '
        Me.txtFu1Int.BackColor = System.Drawing.Color.White
        Me.txtFu1Int.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFu1Int.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFu1Int.Location = New System.Drawing.Point(281, 162)
        Me.txtFu1Int.Name = "txtFu1Int"
        Me.txtFu1Int.ReadOnly = True
        Me.txtFu1Int.Size = New System.Drawing.Size(84, 21)
        Me.txtFu1Int.TabIndex = 85
        Me.txtFu1Int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmAceros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1084, 662)
        Me.Controls.Add(Me.txtFu2Int)
        Me.Controls.Add(Me.txtFu1Int)
        Me.Controls.Add(Me.txtFy2Int)
        Me.Controls.Add(Me.txtFy1Int)
        Me.Controls.Add(Me.pbxLogoGerdau)
        Me.Controls.Add(Me.pbxLogoSolana)
        Me.Controls.Add(Me.pbxLogoAlonso)
        Me.Controls.Add(Me.pbxLogoTrade)
        Me.Controls.Add(Me.pbxLogoNielsen)
        Me.Controls.Add(Me.pbxLogoGrupoArquitectura)
        Me.Controls.Add(Me.pbxLogo1)
        Me.Controls.Add(Me.lblCortesia1)
        Me.Controls.Add(Me.pbxFotoIE)
        Me.Controls.Add(Me.pbxFotoCE)
        Me.Controls.Add(Me.pbxFotoT)
        Me.Controls.Add(Me.pbxFotoLI)
        Me.Controls.Add(Me.pbxFotoOR)
        Me.Controls.Add(Me.pbxFotoIR)
        Me.Controls.Add(Me.pbxFotoOS)
        Me.Controls.Add(Me.pbxTabla2)
        Me.Controls.Add(Me.pbxFotoOC)
        Me.Controls.Add(Me.txtFu2)
        Me.Controls.Add(Me.txtFy2)
        Me.Controls.Add(Me.lblFu2)
        Me.Controls.Add(Me.lblFy2)
        Me.Controls.Add(Me.txtFu1)
        Me.Controls.Add(Me.txtFy1)
        Me.Controls.Add(Me.lblFu1)
        Me.Controls.Add(Me.lblFy1)
        Me.Controls.Add(Me.pbxTabla)
        Me.Controls.Add(Me.btnTabla)
        Me.Controls.Add(Me.pbxTR)
        Me.Controls.Add(Me.pbxOS)
        Me.Controls.Add(Me.pbxOC)
        Me.Controls.Add(Me.pbxOR)
        Me.Controls.Add(Me.pbxLI)
        Me.Controls.Add(Me.pbxCE)
        Me.Controls.Add(Me.pbxIS)
        Me.Controls.Add(Me.pbxTextoPerfil)
        Me.Controls.Add(Me.pbxIR)
        Me.Controls.Add(Me.txtAcero2)
        Me.Controls.Add(Me.txtAcero1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.gbxBotones)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAceros"
        Me.Text = "Perfiles y tipos de Aceros"
        CType(Me.pbxTabla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxOC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxOR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxCE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxIS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTextoPerfil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxIR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxBotones.ResumeLayout(False)
        Me.gbxBotones.PerformLayout()
        CType(Me.pbxFotoOC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxTabla2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFotoOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFotoIR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFotoOR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFotoLI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFotoT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFotoCE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFotoIE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLogo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLogoGrupoArquitectura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLogoNielsen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLogoTrade, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLogoAlonso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLogoSolana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLogoGerdau, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbxTabla As System.Windows.Forms.PictureBox
    Friend WithEvents btnTabla As System.Windows.Forms.Button
    Friend WithEvents pbxTR As System.Windows.Forms.PictureBox
    Friend WithEvents pbxOS As System.Windows.Forms.PictureBox
    Friend WithEvents pbxOC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxOR As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLI As System.Windows.Forms.PictureBox
    Friend WithEvents pbxCE As System.Windows.Forms.PictureBox
    Friend WithEvents pbxIS As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoPerfil As System.Windows.Forms.PictureBox
    Friend WithEvents pbxIR As System.Windows.Forms.PictureBox
    Friend WithEvents txtAcero2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAcero1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents gbxBotones As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnOR As System.Windows.Forms.Button
    Friend WithEvents btnIR As System.Windows.Forms.Button
    Friend WithEvents btnLI As System.Windows.Forms.Button
    Friend WithEvents btnCE As System.Windows.Forms.Button
    Friend WithEvents btnOS As System.Windows.Forms.Button
    Friend WithEvents btnTR As System.Windows.Forms.Button
    Friend WithEvents btnIS As System.Windows.Forms.Button
    Friend WithEvents btnOC As System.Windows.Forms.Button
    Friend WithEvents lblFy1 As System.Windows.Forms.Label
    Friend WithEvents lblFu1 As System.Windows.Forms.Label
    Friend WithEvents txtFy1 As System.Windows.Forms.TextBox
    Friend WithEvents txtFu1 As System.Windows.Forms.TextBox
    Friend WithEvents txtFu2 As System.Windows.Forms.TextBox
    Friend WithEvents txtFy2 As System.Windows.Forms.TextBox
    Friend WithEvents lblFu2 As System.Windows.Forms.Label
    Friend WithEvents lblFy2 As System.Windows.Forms.Label
    Friend WithEvents pbxFotoOC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTabla2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxFotoOS As System.Windows.Forms.PictureBox
    Friend WithEvents pbxFotoIR As System.Windows.Forms.PictureBox
    Friend WithEvents pbxFotoOR As System.Windows.Forms.PictureBox
    Friend WithEvents pbxFotoLI As System.Windows.Forms.PictureBox
    Friend WithEvents pbxFotoT As System.Windows.Forms.PictureBox
    Friend WithEvents pbxFotoCE As System.Windows.Forms.PictureBox
    Friend WithEvents pbxFotoIE As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLogo1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblCortesia1 As System.Windows.Forms.Label
    Friend WithEvents pbxLogoGrupoArquitectura As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLogoNielsen As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLogoTrade As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLogoAlonso As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLogoSolana As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLogoGerdau As System.Windows.Forms.PictureBox
    Friend WithEvents txtFy2Int As System.Windows.Forms.TextBox
    Friend WithEvents txtFy1Int As System.Windows.Forms.TextBox
    Friend WithEvents txtFu2Int As System.Windows.Forms.TextBox
    Friend WithEvents txtFu1Int As System.Windows.Forms.TextBox
End Class

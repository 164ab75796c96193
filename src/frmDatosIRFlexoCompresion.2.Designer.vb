Partial Class frmDatosIRFlexoCompresion
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDatosIRFlexoCompresion))
        Me.gridTabla = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NombreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZxCm3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AreaCm2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B2tfDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HtwDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TwCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BfCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TfCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PesoKgmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IxCm4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SxCm3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RxCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IyCm4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZyCm3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SyCm3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RyCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JCm4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CwCm6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IRDataSet5 = New Guia_Estudiantil.IRDataSet5()
        Me.grbSeccion = New System.Windows.Forms.GroupBox()
        Me.lblrz2 = New System.Windows.Forms.Label()
        Me.lblrz = New System.Windows.Forms.Label()
        Me.lblrz1 = New System.Windows.Forms.Label()
        Me.lblSy2 = New System.Windows.Forms.Label()
        Me.lblSx2 = New System.Windows.Forms.Label()
        Me.lblSx = New System.Windows.Forms.Label()
        Me.lblSy = New System.Windows.Forms.Label()
        Me.lblSy1 = New System.Windows.Forms.Label()
        Me.lblSx1 = New System.Windows.Forms.Label()
        Me.lblJ2 = New System.Windows.Forms.Label()
        Me.lblJ = New System.Windows.Forms.Label()
        Me.lblJ1 = New System.Windows.Forms.Label()
        Me.lblCa2 = New System.Windows.Forms.Label()
        Me.lblCa = New System.Windows.Forms.Label()
        Me.lblCa1 = New System.Windows.Forms.Label()
        Me.lblry2 = New System.Windows.Forms.Label()
        Me.lblry = New System.Windows.Forms.Label()
        Me.lblry1 = New System.Windows.Forms.Label()
        Me.lblZy2 = New System.Windows.Forms.Label()
        Me.lblZy = New System.Windows.Forms.Label()
        Me.lblZy1 = New System.Windows.Forms.Label()
        Me.lblIy2 = New System.Windows.Forms.Label()
        Me.lblIy = New System.Windows.Forms.Label()
        Me.lblIy1 = New System.Windows.Forms.Label()
        Me.lblrx2 = New System.Windows.Forms.Label()
        Me.lblrx = New System.Windows.Forms.Label()
        Me.lblrx1 = New System.Windows.Forms.Label()
        Me.lblZx2 = New System.Windows.Forms.Label()
        Me.lblZx = New System.Windows.Forms.Label()
        Me.lblZx1 = New System.Windows.Forms.Label()
        Me.lblIx2 = New System.Windows.Forms.Label()
        Me.lblIx = New System.Windows.Forms.Label()
        Me.lblIx1 = New System.Windows.Forms.Label()
        Me.lblArea2 = New System.Windows.Forms.Label()
        Me.lblArea = New System.Windows.Forms.Label()
        Me.lblArea1 = New System.Windows.Forms.Label()
        Me.lblPeso2 = New System.Windows.Forms.Label()
        Me.lblPeso = New System.Windows.Forms.Label()
        Me.lblPeso1 = New System.Windows.Forms.Label()
        Me.lblNombre = New System.Windows.Forms.Label()
        Me.pbxSeccion = New System.Windows.Forms.PictureBox()
        Me.lblb2 = New System.Windows.Forms.Label()
        Me.lblb = New System.Windows.Forms.Label()
        Me.lblb1 = New System.Windows.Forms.Label()
        Me.lbltp2 = New System.Windows.Forms.Label()
        Me.lbltp = New System.Windows.Forms.Label()
        Me.lbltp1 = New System.Windows.Forms.Label()
        Me.lblta2 = New System.Windows.Forms.Label()
        Me.lblta = New System.Windows.Forms.Label()
        Me.lblta1 = New System.Windows.Forms.Label()
        Me.lbld2 = New System.Windows.Forms.Label()
        Me.lbld = New System.Windows.Forms.Label()
        Me.lbld1 = New System.Windows.Forms.Label()
        Me.grbMedidas = New System.Windows.Forms.GroupBox()
        Me.pbxEjemplo = New System.Windows.Forms.PictureBox()
        Me.txtMcy = New System.Windows.Forms.TextBox()
        Me.lblcmMcx = New System.Windows.Forms.Label()
        Me.txtMcx = New System.Windows.Forms.TextBox()
        Me.lblcmMcy = New System.Windows.Forms.Label()
        Me.lblMcx = New System.Windows.Forms.Label()
        Me.lblMcy = New System.Windows.Forms.Label()
        Me.lblPc = New System.Windows.Forms.Label()
        Me.txtPc = New System.Windows.Forms.TextBox()
        Me.lblcmPc = New System.Windows.Forms.Label()
        Me.grbResistencias = New System.Windows.Forms.GroupBox()
        Me.txtPcInt = New System.Windows.Forms.TextBox()
        Me.lblcmPcInt = New System.Windows.Forms.Label()
        Me.txtMcxInt = New System.Windows.Forms.TextBox()
        Me.lblcmMcxInt = New System.Windows.Forms.Label()
        Me.lblcmMcyInt = New System.Windows.Forms.Label()
        Me.txtMcyInt = New System.Windows.Forms.TextBox()
        Me.txtSumaExtremos = New System.Windows.Forms.TextBox()
        Me.lblSumaExtremos = New System.Windows.Forms.Label()
        Me.btnCalculaResistenciaCompresion = New System.Windows.Forms.Button()
        Me.btnCalculaResistenciaFlexoCompresion = New System.Windows.Forms.Button()
        Me.btnCalculaSegundoOrden = New System.Windows.Forms.Button()
        Me.pbxEjemploSegundo = New System.Windows.Forms.PictureBox()
        Me.btnCalculaResistenciaFlexion = New System.Windows.Forms.Button()
        Me.lblFy = New System.Windows.Forms.Label()
        Me.lblAcero = New System.Windows.Forms.Label()
        Me.pbxEjem1SinY = New System.Windows.Forms.PictureBox()
        Me.pbxEjemploPrimero = New System.Windows.Forms.PictureBox()
        Me.pbxEjem2SinY = New System.Windows.Forms.PictureBox()
        Me.IRTableAdapter = New Guia_Estudiantil.IRDataSet5TableAdapters.IRTableAdapter()
        Me.btnAISC = New System.Windows.Forms.Button()
        Me.btnRCDF = New System.Windows.Forms.Button()
        Me.lblEscogePerfil = New System.Windows.Forms.Label()
        Me.lblLetreroInicial = New System.Windows.Forms.Label()
        Me.txtPrInt = New System.Windows.Forms.TextBox()
        Me.lblcmPrInt = New System.Windows.Forms.Label()
        Me.lblLetreroPr = New System.Windows.Forms.Label()
        Me.lblPr = New System.Windows.Forms.Label()
        Me.txtPr = New System.Windows.Forms.TextBox()
        Me.lblcmPr = New System.Windows.Forms.Label()
        Me.grbFuerzas = New System.Windows.Forms.GroupBox()
        Me.lblLetreroMcolumna = New System.Windows.Forms.Label()
        Me.lblcmMxuoxInt = New System.Windows.Forms.Label()
        Me.txtMxuoxInt = New System.Windows.Forms.TextBox()
        Me.txtMxuoyInt = New System.Windows.Forms.TextBox()
        Me.lblcmMxuoyInt = New System.Windows.Forms.Label()
        Me.txtMxuoy = New System.Windows.Forms.TextBox()
        Me.lblcmMxuox = New System.Windows.Forms.Label()
        Me.txtMxuox = New System.Windows.Forms.TextBox()
        Me.lblLetreroMomExt = New System.Windows.Forms.Label()
        Me.lblcmMxuoy = New System.Windows.Forms.Label()
        Me.lblMxuox = New System.Windows.Forms.Label()
        Me.lbltxtMxuoy = New System.Windows.Forms.Label()
        Me.lblcmMrxInt = New System.Windows.Forms.Label()
        Me.txtMrxInt = New System.Windows.Forms.TextBox()
        Me.txtMryInt = New System.Windows.Forms.TextBox()
        Me.lblcmMryInt = New System.Windows.Forms.Label()
        Me.txtMry = New System.Windows.Forms.TextBox()
        Me.lblcmMrx = New System.Windows.Forms.Label()
        Me.txtMrx = New System.Windows.Forms.TextBox()
        Me.lblcmMry = New System.Windows.Forms.Label()
        Me.lblMrx = New System.Windows.Forms.Label()
        Me.lblMry = New System.Windows.Forms.Label()
        Me.txtSumaCompleta = New System.Windows.Forms.TextBox()
        Me.lblLetreroCompleta = New System.Windows.Forms.Label()
        Me.txtTipoPatinComp = New System.Windows.Forms.TextBox()
        Me.lblTipoPatinComp = New System.Windows.Forms.Label()
        Me.txtTipoAlmaComp = New System.Windows.Forms.TextBox()
        Me.lblTipoAlmaComp = New System.Windows.Forms.Label()
        Me.txtTipoPatinFlexoCom = New System.Windows.Forms.TextBox()
        Me.lblTipoPatinFlexoCom = New System.Windows.Forms.Label()
        Me.txtTipoAlmaFlexoCom = New System.Windows.Forms.TextBox()
        Me.lblTipoAlmaFlexoCom = New System.Windows.Forms.Label()
        Me.btnGuardaCargas = New System.Windows.Forms.Button()
        Me.lblTipoCompresion = New System.Windows.Forms.Label()
        Me.lblTipoFlexoCom = New System.Windows.Forms.Label()
        Me.lblEscoge = New System.Windows.Forms.Label()
        Me.lblLongitudes = New System.Windows.Forms.Label()
        Me.lblcmL = New System.Windows.Forms.Label()
        Me.txtL = New System.Windows.Forms.TextBox()
        CType(Me.gridTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IRDataSet5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbSeccion.SuspendLayout()
        CType(Me.pbxSeccion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbMedidas.SuspendLayout()
        CType(Me.pbxEjemplo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbResistencias.SuspendLayout()
        CType(Me.pbxEjemploSegundo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEjem1SinY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEjemploPrimero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEjem2SinY, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbFuerzas.SuspendLayout()
        Me.SuspendLayout()
        '
        'gridTabla
        '
        Me.gridTabla.AllowUserToAddRows = False
        Me.gridTabla.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        Me.gridTabla.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.gridTabla.AutoGenerateColumns = False
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle52.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle52.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle52.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle52.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle52.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridTabla.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle52
        Me.gridTabla.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridTabla.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.NombreDataGridViewTextBoxColumn, Me.ZxCm3DataGridViewTextBoxColumn, Me.AreaCm2DataGridViewTextBoxColumn, Me.B2tfDataGridViewTextBoxColumn, Me.HtwDataGridViewTextBoxColumn, Me.DCmDataGridViewTextBoxColumn, Me.HCmDataGridViewTextBoxColumn, Me.TwCmDataGridViewTextBoxColumn, Me.BfCmDataGridViewTextBoxColumn, Me.TfCmDataGridViewTextBoxColumn, Me.PesoKgmDataGridViewTextBoxColumn, Me.IxCm4DataGridViewTextBoxColumn, Me.SxCm3DataGridViewTextBoxColumn, Me.RxCmDataGridViewTextBoxColumn, Me.IyCm4DataGridViewTextBoxColumn, Me.ZyCm3DataGridViewTextBoxColumn, Me.SyCm3DataGridViewTextBoxColumn, Me.RyCmDataGridViewTextBoxColumn, Me.JCm4DataGridViewTextBoxColumn, Me.CwCm6DataGridViewTextBoxColumn})
        Me.gridTabla.DataSource = Me.IRBindingSource
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle60.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle60.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle60.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle60.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle60.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.gridTabla.DefaultCellStyle = DataGridViewCellStyle60
        Me.gridTabla.Enabled = False
        Me.gridTabla.Location = New System.Drawing.Point(201, 5)
        Me.gridTabla.Margin = New System.Windows.Forms.Padding(4)
        Me.gridTabla.Name = "gridTabla"
        Me.gridTabla.ReadOnly = True
        Me.gridTabla.RowTemplate.Height = 24
        Me.gridTabla.Size = New System.Drawing.Size(877, 249)
        Me.gridTabla.TabIndex = 10
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle56.Format = "N0"
        DataGridViewCellStyle56.NullValue = Nothing
        Me.IDDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle56
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Width = 40
        '
        'NombreDataGridViewTextBoxColumn
        '
        Me.NombreDataGridViewTextBoxColumn.DataPropertyName = "Nombre"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NombreDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.NombreDataGridViewTextBoxColumn.HeaderText = "Nombre"
        Me.NombreDataGridViewTextBoxColumn.Name = "NombreDataGridViewTextBoxColumn"
        Me.NombreDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZxCm3DataGridViewTextBoxColumn
        '
        Me.ZxCm3DataGridViewTextBoxColumn.DataPropertyName = "Zx cm3"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.Format = "N2"
        DataGridViewCellStyle34.NullValue = Nothing
        Me.ZxCm3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle34
        Me.ZxCm3DataGridViewTextBoxColumn.HeaderText = "Zx cm3"
        Me.ZxCm3DataGridViewTextBoxColumn.Name = "ZxCm3DataGridViewTextBoxColumn"
        Me.ZxCm3DataGridViewTextBoxColumn.ReadOnly = True
        Me.ZxCm3DataGridViewTextBoxColumn.Width = 80
        '
        'AreaCm2DataGridViewTextBoxColumn
        '
        Me.AreaCm2DataGridViewTextBoxColumn.DataPropertyName = "Area cm2"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.Format = "N2"
        DataGridViewCellStyle26.NullValue = Nothing
        Me.AreaCm2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle26
        Me.AreaCm2DataGridViewTextBoxColumn.HeaderText = "Area cm2"
        Me.AreaCm2DataGridViewTextBoxColumn.Name = "AreaCm2DataGridViewTextBoxColumn"
        Me.AreaCm2DataGridViewTextBoxColumn.ReadOnly = True
        Me.AreaCm2DataGridViewTextBoxColumn.Width = 90
        '
        'B2tfDataGridViewTextBoxColumn
        '
        Me.B2tfDataGridViewTextBoxColumn.DataPropertyName = "b-2tf"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.B2tfDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.B2tfDataGridViewTextBoxColumn.HeaderText = "b / 2tp"
        Me.B2tfDataGridViewTextBoxColumn.Name = "B2tfDataGridViewTextBoxColumn"
        Me.B2tfDataGridViewTextBoxColumn.ReadOnly = True
        Me.B2tfDataGridViewTextBoxColumn.Width = 80
        '
        'HtwDataGridViewTextBoxColumn
        '
        Me.HtwDataGridViewTextBoxColumn.DataPropertyName = "h-tw"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.HtwDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.HtwDataGridViewTextBoxColumn.HeaderText = "h / ta"
        Me.HtwDataGridViewTextBoxColumn.Name = "HtwDataGridViewTextBoxColumn"
        Me.HtwDataGridViewTextBoxColumn.ReadOnly = True
        Me.HtwDataGridViewTextBoxColumn.Width = 80
        '
        'DCmDataGridViewTextBoxColumn
        '
        Me.DCmDataGridViewTextBoxColumn.DataPropertyName = "d cm"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle33.Format = "N2"
        DataGridViewCellStyle33.NullValue = Nothing
        Me.DCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle33
        Me.DCmDataGridViewTextBoxColumn.HeaderText = "d cm"
        Me.DCmDataGridViewTextBoxColumn.Name = "DCmDataGridViewTextBoxColumn"
        Me.DCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.DCmDataGridViewTextBoxColumn.Width = 60
        '
        'HCmDataGridViewTextBoxColumn
        '
        Me.HCmDataGridViewTextBoxColumn.DataPropertyName = "h cm"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle46.Format = "N2"
        DataGridViewCellStyle46.NullValue = Nothing
        Me.HCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle46
        Me.HCmDataGridViewTextBoxColumn.HeaderText = "h cm"
        Me.HCmDataGridViewTextBoxColumn.Name = "HCmDataGridViewTextBoxColumn"
        Me.HCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.HCmDataGridViewTextBoxColumn.Width = 60
        '
        'TwCmDataGridViewTextBoxColumn
        '
        Me.TwCmDataGridViewTextBoxColumn.DataPropertyName = "tw cm"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle36.Format = "N2"
        DataGridViewCellStyle36.NullValue = Nothing
        Me.TwCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle36
        Me.TwCmDataGridViewTextBoxColumn.HeaderText = "ta cm"
        Me.TwCmDataGridViewTextBoxColumn.Name = "TwCmDataGridViewTextBoxColumn"
        Me.TwCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.TwCmDataGridViewTextBoxColumn.Width = 70
        '
        'BfCmDataGridViewTextBoxColumn
        '
        Me.BfCmDataGridViewTextBoxColumn.DataPropertyName = "bf cm"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle42.Format = "N2"
        DataGridViewCellStyle42.NullValue = Nothing
        Me.BfCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle42
        Me.BfCmDataGridViewTextBoxColumn.HeaderText = "bp cm"
        Me.BfCmDataGridViewTextBoxColumn.Name = "BfCmDataGridViewTextBoxColumn"
        Me.BfCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.BfCmDataGridViewTextBoxColumn.Width = 70
        '
        'TfCmDataGridViewTextBoxColumn
        '
        Me.TfCmDataGridViewTextBoxColumn.DataPropertyName = "tf cm"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle48.Format = "N2"
        DataGridViewCellStyle48.NullValue = Nothing
        Me.TfCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle48
        Me.TfCmDataGridViewTextBoxColumn.HeaderText = "tp cm"
        Me.TfCmDataGridViewTextBoxColumn.Name = "TfCmDataGridViewTextBoxColumn"
        Me.TfCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.TfCmDataGridViewTextBoxColumn.Width = 70
        '
        'PesoKgmDataGridViewTextBoxColumn
        '
        Me.PesoKgmDataGridViewTextBoxColumn.DataPropertyName = "peso kg/m"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle54.Format = "N2"
        DataGridViewCellStyle54.NullValue = Nothing
        Me.PesoKgmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle54
        Me.PesoKgmDataGridViewTextBoxColumn.HeaderText = "peso kg/m"
        Me.PesoKgmDataGridViewTextBoxColumn.Name = "PesoKgmDataGridViewTextBoxColumn"
        Me.PesoKgmDataGridViewTextBoxColumn.ReadOnly = True
        Me.PesoKgmDataGridViewTextBoxColumn.Width = 90
        '
        'IxCm4DataGridViewTextBoxColumn
        '
        Me.IxCm4DataGridViewTextBoxColumn.DataPropertyName = "Ix cm4"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle57.Format = "N2"
        DataGridViewCellStyle57.NullValue = Nothing
        Me.IxCm4DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle57
        Me.IxCm4DataGridViewTextBoxColumn.HeaderText = "Ix cm4"
        Me.IxCm4DataGridViewTextBoxColumn.Name = "IxCm4DataGridViewTextBoxColumn"
        Me.IxCm4DataGridViewTextBoxColumn.ReadOnly = True
        Me.IxCm4DataGridViewTextBoxColumn.Width = 80
        '
        'SxCm3DataGridViewTextBoxColumn
        '
        Me.SxCm3DataGridViewTextBoxColumn.DataPropertyName = "Sx cm3"
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle62.Format = "N2"
        DataGridViewCellStyle62.NullValue = Nothing
        Me.SxCm3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle62
        Me.SxCm3DataGridViewTextBoxColumn.HeaderText = "Sx cm3"
        Me.SxCm3DataGridViewTextBoxColumn.Name = "SxCm3DataGridViewTextBoxColumn"
        Me.SxCm3DataGridViewTextBoxColumn.ReadOnly = True
        Me.SxCm3DataGridViewTextBoxColumn.Width = 80
        '
        'RxCmDataGridViewTextBoxColumn
        '
        Me.RxCmDataGridViewTextBoxColumn.DataPropertyName = "rx cm"
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle63.Format = "N2"
        DataGridViewCellStyle63.NullValue = Nothing
        Me.RxCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle63
        Me.RxCmDataGridViewTextBoxColumn.HeaderText = "rx cm"
        Me.RxCmDataGridViewTextBoxColumn.Name = "RxCmDataGridViewTextBoxColumn"
        Me.RxCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.RxCmDataGridViewTextBoxColumn.Width = 70
        '
        'IyCm4DataGridViewTextBoxColumn
        '
        Me.IyCm4DataGridViewTextBoxColumn.DataPropertyName = "Iy cm4"
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle64.Format = "N2"
        DataGridViewCellStyle64.NullValue = Nothing
        Me.IyCm4DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle64
        Me.IyCm4DataGridViewTextBoxColumn.HeaderText = "Iy cm4"
        Me.IyCm4DataGridViewTextBoxColumn.Name = "IyCm4DataGridViewTextBoxColumn"
        Me.IyCm4DataGridViewTextBoxColumn.ReadOnly = True
        Me.IyCm4DataGridViewTextBoxColumn.Width = 80
        '
        'ZyCm3DataGridViewTextBoxColumn
        '
        Me.ZyCm3DataGridViewTextBoxColumn.DataPropertyName = "Zy cm3"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle49.Format = "N2"
        DataGridViewCellStyle49.NullValue = Nothing
        Me.ZyCm3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle49
        Me.ZyCm3DataGridViewTextBoxColumn.HeaderText = "Zy cm3"
        Me.ZyCm3DataGridViewTextBoxColumn.Name = "ZyCm3DataGridViewTextBoxColumn"
        Me.ZyCm3DataGridViewTextBoxColumn.ReadOnly = True
        Me.ZyCm3DataGridViewTextBoxColumn.Width = 80
        '
        'SyCm3DataGridViewTextBoxColumn
        '
        Me.SyCm3DataGridViewTextBoxColumn.DataPropertyName = "Sy cm3"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle58.Format = "N2"
        DataGridViewCellStyle58.NullValue = Nothing
        Me.SyCm3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle58
        Me.SyCm3DataGridViewTextBoxColumn.HeaderText = "Sy cm3"
        Me.SyCm3DataGridViewTextBoxColumn.Name = "SyCm3DataGridViewTextBoxColumn"
        Me.SyCm3DataGridViewTextBoxColumn.ReadOnly = True
        Me.SyCm3DataGridViewTextBoxColumn.Width = 80
        '
        'RyCmDataGridViewTextBoxColumn
        '
        Me.RyCmDataGridViewTextBoxColumn.DataPropertyName = "ry cm"
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle59.Format = "N2"
        DataGridViewCellStyle59.NullValue = Nothing
        Me.RyCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle59
        Me.RyCmDataGridViewTextBoxColumn.HeaderText = "ry cm"
        Me.RyCmDataGridViewTextBoxColumn.Name = "RyCmDataGridViewTextBoxColumn"
        Me.RyCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.RyCmDataGridViewTextBoxColumn.Width = 70
        '
        'JCm4DataGridViewTextBoxColumn
        '
        Me.JCm4DataGridViewTextBoxColumn.DataPropertyName = "J cm4"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle44.Format = "N2"
        DataGridViewCellStyle44.NullValue = Nothing
        Me.JCm4DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle44
        Me.JCm4DataGridViewTextBoxColumn.HeaderText = "J cm4"
        Me.JCm4DataGridViewTextBoxColumn.Name = "JCm4DataGridViewTextBoxColumn"
        Me.JCm4DataGridViewTextBoxColumn.ReadOnly = True
        Me.JCm4DataGridViewTextBoxColumn.Width = 70
        '
        'CwCm6DataGridViewTextBoxColumn
        '
        Me.CwCm6DataGridViewTextBoxColumn.DataPropertyName = "Cw cm6"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle45.Format = "N0"
        DataGridViewCellStyle45.NullValue = Nothing
        Me.CwCm6DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle45
        Me.CwCm6DataGridViewTextBoxColumn.HeaderText = "Cw cm6"
        Me.CwCm6DataGridViewTextBoxColumn.Name = "CwCm6DataGridViewTextBoxColumn"
        Me.CwCm6DataGridViewTextBoxColumn.ReadOnly = True
        Me.CwCm6DataGridViewTextBoxColumn.Width = 80
        '
        'IRBindingSource
        '
        Me.IRBindingSource.DataMember = "IR"
        Me.IRBindingSource.DataSource = Me.IRDataSet5
        '
        'IRDataSet5
        '
        Me.IRDataSet5.DataSetName = "IRDataSet5"
        Me.IRDataSet5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'grbSeccion
        '
        Me.grbSeccion.BackColor = System.Drawing.Color.Black
        Me.grbSeccion.Controls.Add(Me.lblrz2)
        Me.grbSeccion.Controls.Add(Me.lblrz)
        Me.grbSeccion.Controls.Add(Me.lblrz1)
        Me.grbSeccion.Controls.Add(Me.lblSy2)
        Me.grbSeccion.Controls.Add(Me.lblSx2)
        Me.grbSeccion.Controls.Add(Me.lblSx)
        Me.grbSeccion.Controls.Add(Me.lblSy)
        Me.grbSeccion.Controls.Add(Me.lblSy1)
        Me.grbSeccion.Controls.Add(Me.lblSx1)
        Me.grbSeccion.Controls.Add(Me.lblJ2)
        Me.grbSeccion.Controls.Add(Me.lblJ)
        Me.grbSeccion.Controls.Add(Me.lblJ1)
        Me.grbSeccion.Controls.Add(Me.lblCa2)
        Me.grbSeccion.Controls.Add(Me.lblCa)
        Me.grbSeccion.Controls.Add(Me.lblCa1)
        Me.grbSeccion.Controls.Add(Me.lblry2)
        Me.grbSeccion.Controls.Add(Me.lblry)
        Me.grbSeccion.Controls.Add(Me.lblry1)
        Me.grbSeccion.Controls.Add(Me.lblZy2)
        Me.grbSeccion.Controls.Add(Me.lblZy)
        Me.grbSeccion.Controls.Add(Me.lblZy1)
        Me.grbSeccion.Controls.Add(Me.lblIy2)
        Me.grbSeccion.Controls.Add(Me.lblIy)
        Me.grbSeccion.Controls.Add(Me.lblIy1)
        Me.grbSeccion.Controls.Add(Me.lblrx2)
        Me.grbSeccion.Controls.Add(Me.lblrx)
        Me.grbSeccion.Controls.Add(Me.lblrx1)
        Me.grbSeccion.Controls.Add(Me.lblZx2)
        Me.grbSeccion.Controls.Add(Me.lblZx)
        Me.grbSeccion.Controls.Add(Me.lblZx1)
        Me.grbSeccion.Controls.Add(Me.lblIx2)
        Me.grbSeccion.Controls.Add(Me.lblIx)
        Me.grbSeccion.Controls.Add(Me.lblIx1)
        Me.grbSeccion.Controls.Add(Me.lblArea2)
        Me.grbSeccion.Controls.Add(Me.lblArea)
        Me.grbSeccion.Controls.Add(Me.lblArea1)
        Me.grbSeccion.Controls.Add(Me.lblPeso2)
        Me.grbSeccion.Controls.Add(Me.lblPeso)
        Me.grbSeccion.Controls.Add(Me.lblPeso1)
        Me.grbSeccion.Controls.Add(Me.lblNombre)
        Me.grbSeccion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSeccion.ForeColor = System.Drawing.Color.White
        Me.grbSeccion.Location = New System.Drawing.Point(3, 2)
        Me.grbSeccion.Margin = New System.Windows.Forms.Padding(4)
        Me.grbSeccion.Name = "grbSeccion"
        Me.grbSeccion.Padding = New System.Windows.Forms.Padding(4)
        Me.grbSeccion.Size = New System.Drawing.Size(180, 353)
        Me.grbSeccion.TabIndex = 19
        Me.grbSeccion.TabStop = False
        Me.grbSeccion.Text = "Propiedades sección"
        Me.grbSeccion.Visible = False
        '
        'lblrz2
        '
        Me.lblrz2.BackColor = System.Drawing.Color.White
        Me.lblrz2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrz2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrz2.ForeColor = System.Drawing.Color.Black
        Me.lblrz2.Location = New System.Drawing.Point(137, 319)
        Me.lblrz2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblrz2.Name = "lblrz2"
        Me.lblrz2.Size = New System.Drawing.Size(35, 24)
        Me.lblrz2.TabIndex = 52
        Me.lblrz2.Text = "cm"
        Me.lblrz2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblrz2.Visible = False
        '
        'lblrz
        '
        Me.lblrz.BackColor = System.Drawing.Color.White
        Me.lblrz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrz.ForeColor = System.Drawing.Color.Black
        Me.lblrz.Location = New System.Drawing.Point(48, 319)
        Me.lblrz.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblrz.Name = "lblrz"
        Me.lblrz.Size = New System.Drawing.Size(90, 24)
        Me.lblrz.TabIndex = 51
        Me.lblrz.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblrz.Visible = False
        '
        'lblrz1
        '
        Me.lblrz1.BackColor = System.Drawing.Color.White
        Me.lblrz1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrz1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrz1.ForeColor = System.Drawing.Color.Black
        Me.lblrz1.Location = New System.Drawing.Point(9, 319)
        Me.lblrz1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblrz1.Name = "lblrz1"
        Me.lblrz1.Size = New System.Drawing.Size(40, 24)
        Me.lblrz1.TabIndex = 50
        Me.lblrz1.Text = "rz"
        Me.lblrz1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblrz1.Visible = False
        '
        'lblSy2
        '
        Me.lblSy2.BackColor = System.Drawing.Color.White
        Me.lblSy2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSy2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSy2.ForeColor = System.Drawing.Color.Black
        Me.lblSy2.Location = New System.Drawing.Point(137, 227)
        Me.lblSy2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSy2.Name = "lblSy2"
        Me.lblSy2.Size = New System.Drawing.Size(35, 24)
        Me.lblSy2.TabIndex = 49
        Me.lblSy2.Text = "cm3"
        Me.lblSy2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSx2
        '
        Me.lblSx2.BackColor = System.Drawing.Color.White
        Me.lblSx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSx2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSx2.ForeColor = System.Drawing.Color.Black
        Me.lblSx2.Location = New System.Drawing.Point(137, 135)
        Me.lblSx2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSx2.Name = "lblSx2"
        Me.lblSx2.Size = New System.Drawing.Size(35, 24)
        Me.lblSx2.TabIndex = 46
        Me.lblSx2.Text = "cm3"
        Me.lblSx2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSx
        '
        Me.lblSx.BackColor = System.Drawing.Color.White
        Me.lblSx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSx.ForeColor = System.Drawing.Color.Black
        Me.lblSx.Location = New System.Drawing.Point(48, 135)
        Me.lblSx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSx.Name = "lblSx"
        Me.lblSx.Size = New System.Drawing.Size(90, 24)
        Me.lblSx.TabIndex = 45
        Me.lblSx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSy
        '
        Me.lblSy.BackColor = System.Drawing.Color.White
        Me.lblSy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSy.ForeColor = System.Drawing.Color.Black
        Me.lblSy.Location = New System.Drawing.Point(48, 227)
        Me.lblSy.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSy.Name = "lblSy"
        Me.lblSy.Size = New System.Drawing.Size(90, 24)
        Me.lblSy.TabIndex = 48
        Me.lblSy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSy1
        '
        Me.lblSy1.BackColor = System.Drawing.Color.White
        Me.lblSy1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSy1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSy1.ForeColor = System.Drawing.Color.Black
        Me.lblSy1.Location = New System.Drawing.Point(9, 227)
        Me.lblSy1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSy1.Name = "lblSy1"
        Me.lblSy1.Size = New System.Drawing.Size(40, 24)
        Me.lblSy1.TabIndex = 47
        Me.lblSy1.Text = "Sy"
        Me.lblSy1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSx1
        '
        Me.lblSx1.BackColor = System.Drawing.Color.White
        Me.lblSx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSx1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSx1.ForeColor = System.Drawing.Color.Black
        Me.lblSx1.Location = New System.Drawing.Point(9, 135)
        Me.lblSx1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSx1.Name = "lblSx1"
        Me.lblSx1.Size = New System.Drawing.Size(40, 24)
        Me.lblSx1.TabIndex = 44
        Me.lblSx1.Text = "Sx"
        Me.lblSx1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJ2
        '
        Me.lblJ2.BackColor = System.Drawing.Color.White
        Me.lblJ2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJ2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJ2.ForeColor = System.Drawing.Color.Black
        Me.lblJ2.Location = New System.Drawing.Point(137, 296)
        Me.lblJ2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblJ2.Name = "lblJ2"
        Me.lblJ2.Size = New System.Drawing.Size(35, 24)
        Me.lblJ2.TabIndex = 43
        Me.lblJ2.Text = "cm4"
        Me.lblJ2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJ
        '
        Me.lblJ.BackColor = System.Drawing.Color.White
        Me.lblJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJ.ForeColor = System.Drawing.Color.Black
        Me.lblJ.Location = New System.Drawing.Point(48, 296)
        Me.lblJ.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblJ.Name = "lblJ"
        Me.lblJ.Size = New System.Drawing.Size(90, 24)
        Me.lblJ.TabIndex = 42
        Me.lblJ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblJ1
        '
        Me.lblJ1.BackColor = System.Drawing.Color.White
        Me.lblJ1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJ1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJ1.ForeColor = System.Drawing.Color.Black
        Me.lblJ1.Location = New System.Drawing.Point(9, 296)
        Me.lblJ1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblJ1.Name = "lblJ1"
        Me.lblJ1.Size = New System.Drawing.Size(40, 24)
        Me.lblJ1.TabIndex = 41
        Me.lblJ1.Text = "J"
        Me.lblJ1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCa2
        '
        Me.lblCa2.BackColor = System.Drawing.Color.White
        Me.lblCa2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCa2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCa2.ForeColor = System.Drawing.Color.Black
        Me.lblCa2.Location = New System.Drawing.Point(137, 273)
        Me.lblCa2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCa2.Name = "lblCa2"
        Me.lblCa2.Size = New System.Drawing.Size(35, 24)
        Me.lblCa2.TabIndex = 40
        Me.lblCa2.Text = "cm6"
        Me.lblCa2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCa
        '
        Me.lblCa.BackColor = System.Drawing.Color.White
        Me.lblCa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCa.ForeColor = System.Drawing.Color.Black
        Me.lblCa.Location = New System.Drawing.Point(48, 273)
        Me.lblCa.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCa.Name = "lblCa"
        Me.lblCa.Size = New System.Drawing.Size(90, 24)
        Me.lblCa.TabIndex = 39
        Me.lblCa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCa1
        '
        Me.lblCa1.BackColor = System.Drawing.Color.White
        Me.lblCa1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCa1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCa1.ForeColor = System.Drawing.Color.Black
        Me.lblCa1.Location = New System.Drawing.Point(9, 273)
        Me.lblCa1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCa1.Name = "lblCa1"
        Me.lblCa1.Size = New System.Drawing.Size(40, 24)
        Me.lblCa1.TabIndex = 38
        Me.lblCa1.Text = "Ca"
        Me.lblCa1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblry2
        '
        Me.lblry2.BackColor = System.Drawing.Color.White
        Me.lblry2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblry2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblry2.ForeColor = System.Drawing.Color.Black
        Me.lblry2.Location = New System.Drawing.Point(137, 250)
        Me.lblry2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblry2.Name = "lblry2"
        Me.lblry2.Size = New System.Drawing.Size(35, 24)
        Me.lblry2.TabIndex = 37
        Me.lblry2.Text = "cm"
        Me.lblry2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblry
        '
        Me.lblry.BackColor = System.Drawing.Color.White
        Me.lblry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblry.ForeColor = System.Drawing.Color.Black
        Me.lblry.Location = New System.Drawing.Point(48, 250)
        Me.lblry.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblry.Name = "lblry"
        Me.lblry.Size = New System.Drawing.Size(90, 24)
        Me.lblry.TabIndex = 36
        Me.lblry.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblry1
        '
        Me.lblry1.BackColor = System.Drawing.Color.White
        Me.lblry1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblry1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblry1.ForeColor = System.Drawing.Color.Black
        Me.lblry1.Location = New System.Drawing.Point(9, 250)
        Me.lblry1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblry1.Name = "lblry1"
        Me.lblry1.Size = New System.Drawing.Size(40, 24)
        Me.lblry1.TabIndex = 35
        Me.lblry1.Text = "ry"
        Me.lblry1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZy2
        '
        Me.lblZy2.BackColor = System.Drawing.Color.White
        Me.lblZy2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZy2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZy2.ForeColor = System.Drawing.Color.Black
        Me.lblZy2.Location = New System.Drawing.Point(137, 204)
        Me.lblZy2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblZy2.Name = "lblZy2"
        Me.lblZy2.Size = New System.Drawing.Size(35, 24)
        Me.lblZy2.TabIndex = 34
        Me.lblZy2.Text = "cm3"
        Me.lblZy2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZy
        '
        Me.lblZy.BackColor = System.Drawing.Color.White
        Me.lblZy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZy.ForeColor = System.Drawing.Color.Black
        Me.lblZy.Location = New System.Drawing.Point(48, 204)
        Me.lblZy.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblZy.Name = "lblZy"
        Me.lblZy.Size = New System.Drawing.Size(90, 24)
        Me.lblZy.TabIndex = 33
        Me.lblZy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZy1
        '
        Me.lblZy1.BackColor = System.Drawing.Color.White
        Me.lblZy1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZy1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZy1.ForeColor = System.Drawing.Color.Black
        Me.lblZy1.Location = New System.Drawing.Point(9, 204)
        Me.lblZy1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblZy1.Name = "lblZy1"
        Me.lblZy1.Size = New System.Drawing.Size(40, 24)
        Me.lblZy1.TabIndex = 32
        Me.lblZy1.Text = "Zy"
        Me.lblZy1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIy2
        '
        Me.lblIy2.BackColor = System.Drawing.Color.White
        Me.lblIy2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIy2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIy2.ForeColor = System.Drawing.Color.Black
        Me.lblIy2.Location = New System.Drawing.Point(137, 181)
        Me.lblIy2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblIy2.Name = "lblIy2"
        Me.lblIy2.Size = New System.Drawing.Size(35, 24)
        Me.lblIy2.TabIndex = 31
        Me.lblIy2.Text = "cm4"
        Me.lblIy2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIy
        '
        Me.lblIy.BackColor = System.Drawing.Color.White
        Me.lblIy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIy.ForeColor = System.Drawing.Color.Black
        Me.lblIy.Location = New System.Drawing.Point(48, 181)
        Me.lblIy.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblIy.Name = "lblIy"
        Me.lblIy.Size = New System.Drawing.Size(90, 24)
        Me.lblIy.TabIndex = 30
        Me.lblIy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblIy1
        '
        Me.lblIy1.BackColor = System.Drawing.Color.White
        Me.lblIy1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIy1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIy1.ForeColor = System.Drawing.Color.Black
        Me.lblIy1.Location = New System.Drawing.Point(9, 181)
        Me.lblIy1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblIy1.Name = "lblIy1"
        Me.lblIy1.Size = New System.Drawing.Size(40, 24)
        Me.lblIy1.TabIndex = 29
        Me.lblIy1.Text = "Iy"
        Me.lblIy1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblrx2
        '
        Me.lblrx2.BackColor = System.Drawing.Color.White
        Me.lblrx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrx2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrx2.ForeColor = System.Drawing.Color.Black
        Me.lblrx2.Location = New System.Drawing.Point(137, 158)
        Me.lblrx2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblrx2.Name = "lblrx2"
        Me.lblrx2.Size = New System.Drawing.Size(35, 24)
        Me.lblrx2.TabIndex = 28
        Me.lblrx2.Text = "cm"
        Me.lblrx2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblrx
        '
        Me.lblrx.BackColor = System.Drawing.Color.White
        Me.lblrx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrx.ForeColor = System.Drawing.Color.Black
        Me.lblrx.Location = New System.Drawing.Point(48, 158)
        Me.lblrx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblrx.Name = "lblrx"
        Me.lblrx.Size = New System.Drawing.Size(90, 24)
        Me.lblrx.TabIndex = 27
        Me.lblrx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblrx1
        '
        Me.lblrx1.BackColor = System.Drawing.Color.White
        Me.lblrx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrx1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrx1.ForeColor = System.Drawing.Color.Black
        Me.lblrx1.Location = New System.Drawing.Point(9, 158)
        Me.lblrx1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblrx1.Name = "lblrx1"
        Me.lblrx1.Size = New System.Drawing.Size(40, 24)
        Me.lblrx1.TabIndex = 26
        Me.lblrx1.Text = "rx"
        Me.lblrx1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZx2
        '
        Me.lblZx2.BackColor = System.Drawing.Color.White
        Me.lblZx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZx2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZx2.ForeColor = System.Drawing.Color.Black
        Me.lblZx2.Location = New System.Drawing.Point(137, 112)
        Me.lblZx2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblZx2.Name = "lblZx2"
        Me.lblZx2.Size = New System.Drawing.Size(35, 24)
        Me.lblZx2.TabIndex = 25
        Me.lblZx2.Text = "cm3"
        Me.lblZx2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZx
        '
        Me.lblZx.BackColor = System.Drawing.Color.White
        Me.lblZx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZx.ForeColor = System.Drawing.Color.Black
        Me.lblZx.Location = New System.Drawing.Point(48, 112)
        Me.lblZx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblZx.Name = "lblZx"
        Me.lblZx.Size = New System.Drawing.Size(90, 24)
        Me.lblZx.TabIndex = 24
        Me.lblZx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZx1
        '
        Me.lblZx1.BackColor = System.Drawing.Color.White
        Me.lblZx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZx1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZx1.ForeColor = System.Drawing.Color.Black
        Me.lblZx1.Location = New System.Drawing.Point(9, 112)
        Me.lblZx1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblZx1.Name = "lblZx1"
        Me.lblZx1.Size = New System.Drawing.Size(40, 24)
        Me.lblZx1.TabIndex = 23
        Me.lblZx1.Text = "Zx"
        Me.lblZx1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIx2
        '
        Me.lblIx2.BackColor = System.Drawing.Color.White
        Me.lblIx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIx2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIx2.ForeColor = System.Drawing.Color.Black
        Me.lblIx2.Location = New System.Drawing.Point(137, 89)
        Me.lblIx2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblIx2.Name = "lblIx2"
        Me.lblIx2.Size = New System.Drawing.Size(35, 24)
        Me.lblIx2.TabIndex = 22
        Me.lblIx2.Text = "cm4"
        Me.lblIx2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIx
        '
        Me.lblIx.BackColor = System.Drawing.Color.White
        Me.lblIx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIx.ForeColor = System.Drawing.Color.Black
        Me.lblIx.Location = New System.Drawing.Point(48, 89)
        Me.lblIx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblIx.Name = "lblIx"
        Me.lblIx.Size = New System.Drawing.Size(90, 24)
        Me.lblIx.TabIndex = 21
        Me.lblIx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblIx1
        '
        Me.lblIx1.BackColor = System.Drawing.Color.White
        Me.lblIx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIx1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIx1.ForeColor = System.Drawing.Color.Black
        Me.lblIx1.Location = New System.Drawing.Point(9, 89)
        Me.lblIx1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblIx1.Name = "lblIx1"
        Me.lblIx1.Size = New System.Drawing.Size(40, 24)
        Me.lblIx1.TabIndex = 20
        Me.lblIx1.Text = "Ix"
        Me.lblIx1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblArea2
        '
        Me.lblArea2.BackColor = System.Drawing.Color.White
        Me.lblArea2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblArea2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArea2.ForeColor = System.Drawing.Color.Black
        Me.lblArea2.Location = New System.Drawing.Point(137, 66)
        Me.lblArea2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblArea2.Name = "lblArea2"
        Me.lblArea2.Size = New System.Drawing.Size(35, 24)
        Me.lblArea2.TabIndex = 19
        Me.lblArea2.Text = "cm2"
        Me.lblArea2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblArea
        '
        Me.lblArea.BackColor = System.Drawing.Color.White
        Me.lblArea.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArea.ForeColor = System.Drawing.Color.Black
        Me.lblArea.Location = New System.Drawing.Point(48, 66)
        Me.lblArea.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblArea.Name = "lblArea"
        Me.lblArea.Size = New System.Drawing.Size(90, 24)
        Me.lblArea.TabIndex = 18
        Me.lblArea.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArea1
        '
        Me.lblArea1.BackColor = System.Drawing.Color.White
        Me.lblArea1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblArea1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArea1.ForeColor = System.Drawing.Color.Black
        Me.lblArea1.Location = New System.Drawing.Point(9, 66)
        Me.lblArea1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblArea1.Name = "lblArea1"
        Me.lblArea1.Size = New System.Drawing.Size(40, 24)
        Me.lblArea1.TabIndex = 17
        Me.lblArea1.Text = "Area"
        Me.lblArea1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPeso2
        '
        Me.lblPeso2.BackColor = System.Drawing.Color.White
        Me.lblPeso2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeso2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeso2.ForeColor = System.Drawing.Color.Black
        Me.lblPeso2.Location = New System.Drawing.Point(137, 43)
        Me.lblPeso2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPeso2.Name = "lblPeso2"
        Me.lblPeso2.Size = New System.Drawing.Size(35, 24)
        Me.lblPeso2.TabIndex = 16
        Me.lblPeso2.Text = "kg"
        Me.lblPeso2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPeso
        '
        Me.lblPeso.BackColor = System.Drawing.Color.White
        Me.lblPeso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeso.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeso.ForeColor = System.Drawing.Color.Black
        Me.lblPeso.Location = New System.Drawing.Point(48, 43)
        Me.lblPeso.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPeso.Name = "lblPeso"
        Me.lblPeso.Size = New System.Drawing.Size(90, 24)
        Me.lblPeso.TabIndex = 15
        Me.lblPeso.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPeso1
        '
        Me.lblPeso1.BackColor = System.Drawing.Color.White
        Me.lblPeso1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeso1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeso1.ForeColor = System.Drawing.Color.Black
        Me.lblPeso1.Location = New System.Drawing.Point(9, 43)
        Me.lblPeso1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPeso1.Name = "lblPeso1"
        Me.lblPeso1.Size = New System.Drawing.Size(40, 24)
        Me.lblPeso1.TabIndex = 14
        Me.lblPeso1.Text = "Peso"
        Me.lblPeso1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNombre
        '
        Me.lblNombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombre.ForeColor = System.Drawing.Color.Black
        Me.lblNombre.Location = New System.Drawing.Point(9, 20)
        Me.lblNombre.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(163, 24)
        Me.lblNombre.TabIndex = 13
        Me.lblNombre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbxSeccion
        '
        Me.pbxSeccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxSeccion.Image = CType(resources.GetObject("pbxSeccion.Image"), System.Drawing.Image)
        Me.pbxSeccion.Location = New System.Drawing.Point(12, 501)
        Me.pbxSeccion.Name = "pbxSeccion"
        Me.pbxSeccion.Size = New System.Drawing.Size(158, 158)
        Me.pbxSeccion.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxSeccion.TabIndex = 23
        Me.pbxSeccion.TabStop = False
        '
        'lblb2
        '
        Me.lblb2.BackColor = System.Drawing.Color.White
        Me.lblb2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblb2.ForeColor = System.Drawing.Color.Black
        Me.lblb2.Location = New System.Drawing.Point(106, 21)
        Me.lblb2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblb2.Name = "lblb2"
        Me.lblb2.Size = New System.Drawing.Size(41, 24)
        Me.lblb2.TabIndex = 55
        Me.lblb2.Text = "cm"
        Me.lblb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblb
        '
        Me.lblb.BackColor = System.Drawing.Color.White
        Me.lblb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblb.ForeColor = System.Drawing.Color.Black
        Me.lblb.Location = New System.Drawing.Point(50, 21)
        Me.lblb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblb.Name = "lblb"
        Me.lblb.Size = New System.Drawing.Size(56, 24)
        Me.lblb.TabIndex = 54
        Me.lblb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblb1
        '
        Me.lblb1.BackColor = System.Drawing.Color.White
        Me.lblb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblb1.ForeColor = System.Drawing.Color.Black
        Me.lblb1.Location = New System.Drawing.Point(7, 21)
        Me.lblb1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblb1.Name = "lblb1"
        Me.lblb1.Size = New System.Drawing.Size(43, 24)
        Me.lblb1.TabIndex = 53
        Me.lblb1.Text = "bp"
        Me.lblb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltp2
        '
        Me.lbltp2.BackColor = System.Drawing.Color.White
        Me.lbltp2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltp2.ForeColor = System.Drawing.Color.Black
        Me.lbltp2.Location = New System.Drawing.Point(106, 45)
        Me.lbltp2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltp2.Name = "lbltp2"
        Me.lbltp2.Size = New System.Drawing.Size(41, 24)
        Me.lbltp2.TabIndex = 58
        Me.lbltp2.Text = "cm"
        Me.lbltp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltp
        '
        Me.lbltp.BackColor = System.Drawing.Color.White
        Me.lbltp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltp.ForeColor = System.Drawing.Color.Black
        Me.lbltp.Location = New System.Drawing.Point(50, 45)
        Me.lbltp.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltp.Name = "lbltp"
        Me.lbltp.Size = New System.Drawing.Size(56, 24)
        Me.lbltp.TabIndex = 57
        Me.lbltp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltp1
        '
        Me.lbltp1.BackColor = System.Drawing.Color.White
        Me.lbltp1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltp1.ForeColor = System.Drawing.Color.Black
        Me.lbltp1.Location = New System.Drawing.Point(7, 45)
        Me.lbltp1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltp1.Name = "lbltp1"
        Me.lbltp1.Size = New System.Drawing.Size(43, 24)
        Me.lbltp1.TabIndex = 56
        Me.lbltp1.Text = "tp"
        Me.lbltp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblta2
        '
        Me.lblta2.BackColor = System.Drawing.Color.White
        Me.lblta2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblta2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblta2.ForeColor = System.Drawing.Color.Black
        Me.lblta2.Location = New System.Drawing.Point(106, 93)
        Me.lblta2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblta2.Name = "lblta2"
        Me.lblta2.Size = New System.Drawing.Size(41, 24)
        Me.lblta2.TabIndex = 64
        Me.lblta2.Text = "cm"
        Me.lblta2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblta
        '
        Me.lblta.BackColor = System.Drawing.Color.White
        Me.lblta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblta.ForeColor = System.Drawing.Color.Black
        Me.lblta.Location = New System.Drawing.Point(50, 93)
        Me.lblta.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblta.Name = "lblta"
        Me.lblta.Size = New System.Drawing.Size(56, 24)
        Me.lblta.TabIndex = 63
        Me.lblta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblta1
        '
        Me.lblta1.BackColor = System.Drawing.Color.White
        Me.lblta1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblta1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblta1.ForeColor = System.Drawing.Color.Black
        Me.lblta1.Location = New System.Drawing.Point(7, 93)
        Me.lblta1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblta1.Name = "lblta1"
        Me.lblta1.Size = New System.Drawing.Size(43, 24)
        Me.lblta1.TabIndex = 62
        Me.lblta1.Text = "ta"
        Me.lblta1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbld2
        '
        Me.lbld2.BackColor = System.Drawing.Color.White
        Me.lbld2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbld2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbld2.ForeColor = System.Drawing.Color.Black
        Me.lbld2.Location = New System.Drawing.Point(106, 69)
        Me.lbld2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbld2.Name = "lbld2"
        Me.lbld2.Size = New System.Drawing.Size(41, 24)
        Me.lbld2.TabIndex = 61
        Me.lbld2.Text = "cm"
        Me.lbld2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbld
        '
        Me.lbld.BackColor = System.Drawing.Color.White
        Me.lbld.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbld.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbld.ForeColor = System.Drawing.Color.Black
        Me.lbld.Location = New System.Drawing.Point(50, 69)
        Me.lbld.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbld.Name = "lbld"
        Me.lbld.Size = New System.Drawing.Size(56, 24)
        Me.lbld.TabIndex = 60
        Me.lbld.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbld1
        '
        Me.lbld1.BackColor = System.Drawing.Color.White
        Me.lbld1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbld1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbld1.ForeColor = System.Drawing.Color.Black
        Me.lbld1.Location = New System.Drawing.Point(7, 69)
        Me.lbld1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbld1.Name = "lbld1"
        Me.lbld1.Size = New System.Drawing.Size(43, 24)
        Me.lbld1.TabIndex = 59
        Me.lbld1.Text = "d"
        Me.lbld1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbMedidas
        '
        Me.grbMedidas.BackColor = System.Drawing.Color.Black
        Me.grbMedidas.Controls.Add(Me.lbltp2)
        Me.grbMedidas.Controls.Add(Me.lblta2)
        Me.grbMedidas.Controls.Add(Me.lblb1)
        Me.grbMedidas.Controls.Add(Me.lblta)
        Me.grbMedidas.Controls.Add(Me.lblb)
        Me.grbMedidas.Controls.Add(Me.lblta1)
        Me.grbMedidas.Controls.Add(Me.lblb2)
        Me.grbMedidas.Controls.Add(Me.lbld2)
        Me.grbMedidas.Controls.Add(Me.lbltp1)
        Me.grbMedidas.Controls.Add(Me.lbld)
        Me.grbMedidas.Controls.Add(Me.lbltp)
        Me.grbMedidas.Controls.Add(Me.lbld1)
        Me.grbMedidas.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.01739!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbMedidas.ForeColor = System.Drawing.Color.White
        Me.grbMedidas.Location = New System.Drawing.Point(14, 369)
        Me.grbMedidas.Name = "grbMedidas"
        Me.grbMedidas.Size = New System.Drawing.Size(153, 124)
        Me.grbMedidas.TabIndex = 65
        Me.grbMedidas.TabStop = False
        Me.grbMedidas.Text = "Dimensiones"
        Me.grbMedidas.Visible = False
        '
        'pbxEjemplo
        '
        Me.pbxEjemplo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxEjemplo.Image = CType(resources.GetObject("pbxEjemplo.Image"), System.Drawing.Image)
        Me.pbxEjemplo.Location = New System.Drawing.Point(658, 316)
        Me.pbxEjemplo.Name = "pbxEjemplo"
        Me.pbxEjemplo.Size = New System.Drawing.Size(421, 340)
        Me.pbxEjemplo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxEjemplo.TabIndex = 69
        Me.pbxEjemplo.TabStop = False
        Me.pbxEjemplo.Visible = False
        '
        'txtMcy
        '
        Me.txtMcy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMcy.ForeColor = System.Drawing.Color.Black
        Me.txtMcy.Location = New System.Drawing.Point(51, 111)
        Me.txtMcy.Multiline = True
        Me.txtMcy.Name = "txtMcy"
        Me.txtMcy.Size = New System.Drawing.Size(55, 20)
        Me.txtMcy.TabIndex = 186
        Me.txtMcy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMcy.Visible = False
        '
        'lblcmMcx
        '
        Me.lblcmMcx.BackColor = System.Drawing.Color.White
        Me.lblcmMcx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMcx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMcx.ForeColor = System.Drawing.Color.Black
        Me.lblcmMcx.Location = New System.Drawing.Point(107, 66)
        Me.lblcmMcx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMcx.Name = "lblcmMcx"
        Me.lblcmMcx.Size = New System.Drawing.Size(50, 20)
        Me.lblcmMcx.TabIndex = 182
        Me.lblcmMcx.Text = "Ton-m"
        Me.lblcmMcx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMcx.Visible = False
        '
        'txtMcx
        '
        Me.txtMcx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMcx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMcx.ForeColor = System.Drawing.Color.Black
        Me.txtMcx.Location = New System.Drawing.Point(50, 66)
        Me.txtMcx.Multiline = True
        Me.txtMcx.Name = "txtMcx"
        Me.txtMcx.Size = New System.Drawing.Size(55, 20)
        Me.txtMcx.TabIndex = 185
        Me.txtMcx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMcx.Visible = False
        '
        'lblcmMcy
        '
        Me.lblcmMcy.BackColor = System.Drawing.Color.White
        Me.lblcmMcy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMcy.ForeColor = System.Drawing.Color.Black
        Me.lblcmMcy.Location = New System.Drawing.Point(107, 111)
        Me.lblcmMcy.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMcy.Name = "lblcmMcy"
        Me.lblcmMcy.Size = New System.Drawing.Size(50, 20)
        Me.lblcmMcy.TabIndex = 184
        Me.lblcmMcy.Text = "Ton-m"
        Me.lblcmMcy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMcy.Visible = False
        '
        'lblMcx
        '
        Me.lblMcx.BackColor = System.Drawing.Color.White
        Me.lblMcx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMcx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMcx.ForeColor = System.Drawing.Color.Black
        Me.lblMcx.Location = New System.Drawing.Point(6, 77)
        Me.lblMcx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMcx.Name = "lblMcx"
        Me.lblMcx.Size = New System.Drawing.Size(42, 20)
        Me.lblMcx.TabIndex = 181
        Me.lblMcx.Text = "Mcx="
        Me.lblMcx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMcx.Visible = False
        '
        'lblMcy
        '
        Me.lblMcy.BackColor = System.Drawing.Color.White
        Me.lblMcy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMcy.ForeColor = System.Drawing.Color.Black
        Me.lblMcy.Location = New System.Drawing.Point(7, 123)
        Me.lblMcy.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMcy.Name = "lblMcy"
        Me.lblMcy.Size = New System.Drawing.Size(42, 20)
        Me.lblMcy.TabIndex = 183
        Me.lblMcy.Text = "Mcy="
        Me.lblMcy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMcy.Visible = False
        '
        'lblPc
        '
        Me.lblPc.BackColor = System.Drawing.Color.White
        Me.lblPc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPc.ForeColor = System.Drawing.Color.Black
        Me.lblPc.Location = New System.Drawing.Point(6, 29)
        Me.lblPc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPc.Name = "lblPc"
        Me.lblPc.Size = New System.Drawing.Size(42, 21)
        Me.lblPc.TabIndex = 187
        Me.lblPc.Text = "Pc ="
        Me.lblPc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPc
        '
        Me.txtPc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPc.ForeColor = System.Drawing.Color.Black
        Me.txtPc.Location = New System.Drawing.Point(50, 18)
        Me.txtPc.Multiline = True
        Me.txtPc.Name = "txtPc"
        Me.txtPc.Size = New System.Drawing.Size(55, 21)
        Me.txtPc.TabIndex = 189
        Me.txtPc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmPc
        '
        Me.lblcmPc.BackColor = System.Drawing.Color.White
        Me.lblcmPc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmPc.ForeColor = System.Drawing.Color.Black
        Me.lblcmPc.Location = New System.Drawing.Point(107, 18)
        Me.lblcmPc.Name = "lblcmPc"
        Me.lblcmPc.Size = New System.Drawing.Size(50, 21)
        Me.lblcmPc.TabIndex = 188
        Me.lblcmPc.Text = "Ton"
        Me.lblcmPc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbResistencias
        '
        Me.grbResistencias.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.grbResistencias.Controls.Add(Me.txtPcInt)
        Me.grbResistencias.Controls.Add(Me.lblcmPcInt)
        Me.grbResistencias.Controls.Add(Me.txtMcxInt)
        Me.grbResistencias.Controls.Add(Me.lblcmMcxInt)
        Me.grbResistencias.Controls.Add(Me.lblcmMcyInt)
        Me.grbResistencias.Controls.Add(Me.txtMcyInt)
        Me.grbResistencias.Controls.Add(Me.lblPc)
        Me.grbResistencias.Controls.Add(Me.lblMcy)
        Me.grbResistencias.Controls.Add(Me.txtPc)
        Me.grbResistencias.Controls.Add(Me.lblMcx)
        Me.grbResistencias.Controls.Add(Me.lblcmPc)
        Me.grbResistencias.Controls.Add(Me.lblcmMcy)
        Me.grbResistencias.Controls.Add(Me.txtMcy)
        Me.grbResistencias.Controls.Add(Me.txtMcx)
        Me.grbResistencias.Controls.Add(Me.lblcmMcx)
        Me.grbResistencias.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbResistencias.ForeColor = System.Drawing.Color.White
        Me.grbResistencias.Location = New System.Drawing.Point(490, 408)
        Me.grbResistencias.Name = "grbResistencias"
        Me.grbResistencias.Size = New System.Drawing.Size(164, 160)
        Me.grbResistencias.TabIndex = 190
        Me.grbResistencias.TabStop = False
        Me.grbResistencias.Text = "Resistencias"
        Me.grbResistencias.Visible = False
        '
        'txtPcInt
        '
        Me.txtPcInt.BackColor = System.Drawing.Color.White
        Me.txtPcInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPcInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPcInt.ForeColor = System.Drawing.Color.Black
        Me.txtPcInt.Location = New System.Drawing.Point(50, 40)
        Me.txtPcInt.Multiline = True
        Me.txtPcInt.Name = "txtPcInt"
        Me.txtPcInt.ReadOnly = True
        Me.txtPcInt.Size = New System.Drawing.Size(55, 21)
        Me.txtPcInt.TabIndex = 195
        Me.txtPcInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmPcInt
        '
        Me.lblcmPcInt.BackColor = System.Drawing.Color.White
        Me.lblcmPcInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPcInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmPcInt.ForeColor = System.Drawing.Color.Black
        Me.lblcmPcInt.Location = New System.Drawing.Point(107, 40)
        Me.lblcmPcInt.Name = "lblcmPcInt"
        Me.lblcmPcInt.Size = New System.Drawing.Size(50, 21)
        Me.lblcmPcInt.TabIndex = 194
        Me.lblcmPcInt.Text = "kN"
        Me.lblcmPcInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMcxInt
        '
        Me.txtMcxInt.BackColor = System.Drawing.Color.White
        Me.txtMcxInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMcxInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMcxInt.ForeColor = System.Drawing.Color.Black
        Me.txtMcxInt.Location = New System.Drawing.Point(50, 87)
        Me.txtMcxInt.Multiline = True
        Me.txtMcxInt.Name = "txtMcxInt"
        Me.txtMcxInt.ReadOnly = True
        Me.txtMcxInt.Size = New System.Drawing.Size(55, 20)
        Me.txtMcxInt.TabIndex = 193
        Me.txtMcxInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMcxInt.Visible = False
        '
        'lblcmMcxInt
        '
        Me.lblcmMcxInt.BackColor = System.Drawing.Color.White
        Me.lblcmMcxInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMcxInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMcxInt.ForeColor = System.Drawing.Color.Black
        Me.lblcmMcxInt.Location = New System.Drawing.Point(107, 87)
        Me.lblcmMcxInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMcxInt.Name = "lblcmMcxInt"
        Me.lblcmMcxInt.Size = New System.Drawing.Size(50, 20)
        Me.lblcmMcxInt.TabIndex = 192
        Me.lblcmMcxInt.Text = "kN-m"
        Me.lblcmMcxInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMcxInt.Visible = False
        '
        'lblcmMcyInt
        '
        Me.lblcmMcyInt.BackColor = System.Drawing.Color.White
        Me.lblcmMcyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMcyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMcyInt.ForeColor = System.Drawing.Color.Black
        Me.lblcmMcyInt.Location = New System.Drawing.Point(107, 132)
        Me.lblcmMcyInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMcyInt.Name = "lblcmMcyInt"
        Me.lblcmMcyInt.Size = New System.Drawing.Size(50, 20)
        Me.lblcmMcyInt.TabIndex = 190
        Me.lblcmMcyInt.Text = "kN-m"
        Me.lblcmMcyInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMcyInt.Visible = False
        '
        'txtMcyInt
        '
        Me.txtMcyInt.BackColor = System.Drawing.Color.White
        Me.txtMcyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMcyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMcyInt.ForeColor = System.Drawing.Color.Black
        Me.txtMcyInt.Location = New System.Drawing.Point(51, 132)
        Me.txtMcyInt.Multiline = True
        Me.txtMcyInt.Name = "txtMcyInt"
        Me.txtMcyInt.ReadOnly = True
        Me.txtMcyInt.Size = New System.Drawing.Size(55, 20)
        Me.txtMcyInt.TabIndex = 191
        Me.txtMcyInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMcyInt.Visible = False
        '
        'txtSumaExtremos
        '
        Me.txtSumaExtremos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSumaExtremos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSumaExtremos.Location = New System.Drawing.Point(478, 584)
        Me.txtSumaExtremos.Multiline = True
        Me.txtSumaExtremos.Name = "txtSumaExtremos"
        Me.txtSumaExtremos.Size = New System.Drawing.Size(40, 21)
        Me.txtSumaExtremos.TabIndex = 192
        Me.txtSumaExtremos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSumaExtremos.Visible = False
        '
        'lblSumaExtremos
        '
        Me.lblSumaExtremos.BackColor = System.Drawing.Color.Red
        Me.lblSumaExtremos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSumaExtremos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSumaExtremos.ForeColor = System.Drawing.Color.White
        Me.lblSumaExtremos.Location = New System.Drawing.Point(357, 576)
        Me.lblSumaExtremos.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSumaExtremos.Name = "lblSumaExtremos"
        Me.lblSumaExtremos.Size = New System.Drawing.Size(118, 35)
        Me.lblSumaExtremos.TabIndex = 191
        Me.lblSumaExtremos.Text = "Suma Interacción en los extremos"
        Me.lblSumaExtremos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSumaExtremos.Visible = False
        '
        'btnCalculaResistenciaCompresion
        '
        Me.btnCalculaResistenciaCompresion.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCalculaResistenciaCompresion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculaResistenciaCompresion.ForeColor = System.Drawing.Color.White
        Me.btnCalculaResistenciaCompresion.Location = New System.Drawing.Point(511, 615)
        Me.btnCalculaResistenciaCompresion.Name = "btnCalculaResistenciaCompresion"
        Me.btnCalculaResistenciaCompresion.Size = New System.Drawing.Size(141, 45)
        Me.btnCalculaResistenciaCompresion.TabIndex = 194
        Me.btnCalculaResistenciaCompresion.Text = "Calcula Resistencia a Compresión"
        Me.btnCalculaResistenciaCompresion.UseVisualStyleBackColor = False
        Me.btnCalculaResistenciaCompresion.Visible = False
        '
        'btnCalculaResistenciaFlexoCompresion
        '
        Me.btnCalculaResistenciaFlexoCompresion.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCalculaResistenciaFlexoCompresion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculaResistenciaFlexoCompresion.ForeColor = System.Drawing.Color.White
        Me.btnCalculaResistenciaFlexoCompresion.Location = New System.Drawing.Point(176, 615)
        Me.btnCalculaResistenciaFlexoCompresion.Name = "btnCalculaResistenciaFlexoCompresion"
        Me.btnCalculaResistenciaFlexoCompresion.Size = New System.Drawing.Size(143, 45)
        Me.btnCalculaResistenciaFlexoCompresion.TabIndex = 195
        Me.btnCalculaResistenciaFlexoCompresion.Text = "Calcula Resistencia a FlexoCompresión"
        Me.btnCalculaResistenciaFlexoCompresion.UseVisualStyleBackColor = False
        Me.btnCalculaResistenciaFlexoCompresion.Visible = False
        '
        'btnCalculaSegundoOrden
        '
        Me.btnCalculaSegundoOrden.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCalculaSegundoOrden.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculaSegundoOrden.ForeColor = System.Drawing.Color.White
        Me.btnCalculaSegundoOrden.Location = New System.Drawing.Point(523, 571)
        Me.btnCalculaSegundoOrden.Name = "btnCalculaSegundoOrden"
        Me.btnCalculaSegundoOrden.Size = New System.Drawing.Size(130, 44)
        Me.btnCalculaSegundoOrden.TabIndex = 196
        Me.btnCalculaSegundoOrden.Text = "Calcula Efectos de Segundo Orden"
        Me.btnCalculaSegundoOrden.UseVisualStyleBackColor = False
        Me.btnCalculaSegundoOrden.Visible = False
        '
        'pbxEjemploSegundo
        '
        Me.pbxEjemploSegundo.Image = CType(resources.GetObject("pbxEjemploSegundo.Image"), System.Drawing.Image)
        Me.pbxEjemploSegundo.Location = New System.Drawing.Point(187, 8)
        Me.pbxEjemploSegundo.Name = "pbxEjemploSegundo"
        Me.pbxEjemploSegundo.Size = New System.Drawing.Size(10, 10)
        Me.pbxEjemploSegundo.TabIndex = 198
        Me.pbxEjemploSegundo.TabStop = False
        Me.pbxEjemploSegundo.Visible = False
        '
        'btnCalculaResistenciaFlexion
        '
        Me.btnCalculaResistenciaFlexion.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCalculaResistenciaFlexion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculaResistenciaFlexion.ForeColor = System.Drawing.Color.White
        Me.btnCalculaResistenciaFlexion.Location = New System.Drawing.Point(347, 615)
        Me.btnCalculaResistenciaFlexion.Name = "btnCalculaResistenciaFlexion"
        Me.btnCalculaResistenciaFlexion.Size = New System.Drawing.Size(136, 45)
        Me.btnCalculaResistenciaFlexion.TabIndex = 201
        Me.btnCalculaResistenciaFlexion.Text = "Calcula Resistencia a Flexión"
        Me.btnCalculaResistenciaFlexion.UseVisualStyleBackColor = False
        Me.btnCalculaResistenciaFlexion.Visible = False
        '
        'lblFy
        '
        Me.lblFy.BackColor = System.Drawing.Color.White
        Me.lblFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFy.Location = New System.Drawing.Point(463, 273)
        Me.lblFy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFy.Name = "lblFy"
        Me.lblFy.Size = New System.Drawing.Size(172, 21)
        Me.lblFy.TabIndex = 204
        Me.lblFy.Text = "Fy = 3,515 kg/cm2  (345 MPa)"
        Me.lblFy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAcero
        '
        Me.lblAcero.BackColor = System.Drawing.Color.Maroon
        Me.lblAcero.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAcero.ForeColor = System.Drawing.Color.White
        Me.lblAcero.Location = New System.Drawing.Point(365, 266)
        Me.lblAcero.Name = "lblAcero"
        Me.lblAcero.Size = New System.Drawing.Size(93, 35)
        Me.lblAcero.TabIndex = 203
        Me.lblAcero.Text = "Acero A992   y   A572 Gr 50"
        Me.lblAcero.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbxEjem1SinY
        '
        Me.pbxEjem1SinY.Image = CType(resources.GetObject("pbxEjem1SinY.Image"), System.Drawing.Image)
        Me.pbxEjem1SinY.Location = New System.Drawing.Point(187, 28)
        Me.pbxEjem1SinY.Name = "pbxEjem1SinY"
        Me.pbxEjem1SinY.Size = New System.Drawing.Size(10, 10)
        Me.pbxEjem1SinY.TabIndex = 206
        Me.pbxEjem1SinY.TabStop = False
        Me.pbxEjem1SinY.Visible = False
        '
        'pbxEjemploPrimero
        '
        Me.pbxEjemploPrimero.Image = CType(resources.GetObject("pbxEjemploPrimero.Image"), System.Drawing.Image)
        Me.pbxEjemploPrimero.Location = New System.Drawing.Point(187, 44)
        Me.pbxEjemploPrimero.Name = "pbxEjemploPrimero"
        Me.pbxEjemploPrimero.Size = New System.Drawing.Size(10, 10)
        Me.pbxEjemploPrimero.TabIndex = 207
        Me.pbxEjemploPrimero.TabStop = False
        Me.pbxEjemploPrimero.Visible = False
        '
        'pbxEjem2SinY
        '
        Me.pbxEjem2SinY.Image = CType(resources.GetObject("pbxEjem2SinY.Image"), System.Drawing.Image)
        Me.pbxEjem2SinY.Location = New System.Drawing.Point(187, 65)
        Me.pbxEjem2SinY.Name = "pbxEjem2SinY"
        Me.pbxEjem2SinY.Size = New System.Drawing.Size(10, 10)
        Me.pbxEjem2SinY.TabIndex = 208
        Me.pbxEjem2SinY.TabStop = False
        Me.pbxEjem2SinY.Visible = False
        '
        'IRTableAdapter
        '
        Me.IRTableAdapter.ClearBeforeFill = True
        '
        'btnAISC
        '
        Me.btnAISC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAISC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAISC.ForeColor = System.Drawing.Color.White
        Me.btnAISC.Location = New System.Drawing.Point(583, 311)
        Me.btnAISC.Name = "btnAISC"
        Me.btnAISC.Size = New System.Drawing.Size(69, 41)
        Me.btnAISC.TabIndex = 11
        Me.btnAISC.Text = "AISC 2016"
        Me.btnAISC.UseVisualStyleBackColor = False
        '
        'btnRCDF
        '
        Me.btnRCDF.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnRCDF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRCDF.ForeColor = System.Drawing.Color.White
        Me.btnRCDF.Location = New System.Drawing.Point(513, 311)
        Me.btnRCDF.Name = "btnRCDF"
        Me.btnRCDF.Size = New System.Drawing.Size(69, 41)
        Me.btnRCDF.TabIndex = 10
        Me.btnRCDF.Text = "NTC 2017"
        Me.btnRCDF.UseVisualStyleBackColor = False
        '
        'lblEscogePerfil
        '
        Me.lblEscogePerfil.BackColor = System.Drawing.Color.Green
        Me.lblEscogePerfil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEscogePerfil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEscogePerfil.ForeColor = System.Drawing.Color.White
        Me.lblEscogePerfil.Location = New System.Drawing.Point(407, 313)
        Me.lblEscogePerfil.Name = "lblEscogePerfil"
        Me.lblEscogePerfil.Size = New System.Drawing.Size(100, 35)
        Me.lblEscogePerfil.TabIndex = 291
        Me.lblEscogePerfil.Text = "Escoge la Especificación"
        Me.lblEscogePerfil.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLetreroInicial
        '
        Me.lblLetreroInicial.BackColor = System.Drawing.Color.Green
        Me.lblLetreroInicial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroInicial.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroInicial.ForeColor = System.Drawing.Color.White
        Me.lblLetreroInicial.Location = New System.Drawing.Point(218, 266)
        Me.lblLetreroInicial.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroInicial.Name = "lblLetreroInicial"
        Me.lblLetreroInicial.Size = New System.Drawing.Size(142, 52)
        Me.lblLetreroInicial.TabIndex = 294
        Me.lblLetreroInicial.Text = "Anota la longitud libre sin arriostrar y las cargas requeridas"
        Me.lblLetreroInicial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroInicial.Visible = False
        '
        'txtPrInt
        '
        Me.txtPrInt.BackColor = System.Drawing.Color.White
        Me.txtPrInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrInt.ForeColor = System.Drawing.Color.Black
        Me.txtPrInt.Location = New System.Drawing.Point(208, 36)
        Me.txtPrInt.Multiline = True
        Me.txtPrInt.Name = "txtPrInt"
        Me.txtPrInt.ReadOnly = True
        Me.txtPrInt.Size = New System.Drawing.Size(50, 21)
        Me.txtPrInt.TabIndex = 206
        Me.txtPrInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPrInt.Visible = False
        '
        'lblcmPrInt
        '
        Me.lblcmPrInt.BackColor = System.Drawing.Color.White
        Me.lblcmPrInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPrInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmPrInt.ForeColor = System.Drawing.Color.Black
        Me.lblcmPrInt.Location = New System.Drawing.Point(259, 36)
        Me.lblcmPrInt.Name = "lblcmPrInt"
        Me.lblcmPrInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmPrInt.TabIndex = 205
        Me.lblcmPrInt.Text = "kN"
        Me.lblcmPrInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmPrInt.Visible = False
        '
        'lblLetreroPr
        '
        Me.lblLetreroPr.BackColor = System.Drawing.Color.White
        Me.lblLetreroPr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroPr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroPr.ForeColor = System.Drawing.Color.Black
        Me.lblLetreroPr.Location = New System.Drawing.Point(5, 24)
        Me.lblLetreroPr.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLetreroPr.Name = "lblLetreroPr"
        Me.lblLetreroPr.Size = New System.Drawing.Size(149, 21)
        Me.lblLetreroPr.TabIndex = 198
        Me.lblLetreroPr.Text = "Carga axial de Diseño"
        Me.lblLetreroPr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroPr.Visible = False
        '
        'lblPr
        '
        Me.lblPr.BackColor = System.Drawing.Color.White
        Me.lblPr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPr.ForeColor = System.Drawing.Color.Black
        Me.lblPr.Location = New System.Drawing.Point(156, 24)
        Me.lblPr.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPr.Name = "lblPr"
        Me.lblPr.Size = New System.Drawing.Size(50, 21)
        Me.lblPr.TabIndex = 139
        Me.lblPr.Text = "Pr ="
        Me.lblPr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPr.Visible = False
        '
        'txtPr
        '
        Me.txtPr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPr.ForeColor = System.Drawing.Color.Black
        Me.txtPr.Location = New System.Drawing.Point(208, 14)
        Me.txtPr.Multiline = True
        Me.txtPr.Name = "txtPr"
        Me.txtPr.Size = New System.Drawing.Size(50, 21)
        Me.txtPr.TabIndex = 2
        Me.txtPr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPr.Visible = False
        '
        'lblcmPr
        '
        Me.lblcmPr.BackColor = System.Drawing.Color.White
        Me.lblcmPr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmPr.ForeColor = System.Drawing.Color.Black
        Me.lblcmPr.Location = New System.Drawing.Point(259, 14)
        Me.lblcmPr.Name = "lblcmPr"
        Me.lblcmPr.Size = New System.Drawing.Size(45, 21)
        Me.lblcmPr.TabIndex = 171
        Me.lblcmPr.Text = "Ton"
        Me.lblcmPr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbFuerzas
        '
        Me.grbFuerzas.BackColor = System.Drawing.Color.Olive
        Me.grbFuerzas.Controls.Add(Me.lblLetreroMcolumna)
        Me.grbFuerzas.Controls.Add(Me.lblcmMxuoxInt)
        Me.grbFuerzas.Controls.Add(Me.txtMxuoxInt)
        Me.grbFuerzas.Controls.Add(Me.txtMxuoyInt)
        Me.grbFuerzas.Controls.Add(Me.lblcmMxuoyInt)
        Me.grbFuerzas.Controls.Add(Me.txtMxuoy)
        Me.grbFuerzas.Controls.Add(Me.lblcmMxuox)
        Me.grbFuerzas.Controls.Add(Me.txtMxuox)
        Me.grbFuerzas.Controls.Add(Me.lblLetreroMomExt)
        Me.grbFuerzas.Controls.Add(Me.lblcmMxuoy)
        Me.grbFuerzas.Controls.Add(Me.lblMxuox)
        Me.grbFuerzas.Controls.Add(Me.lbltxtMxuoy)
        Me.grbFuerzas.Controls.Add(Me.txtPrInt)
        Me.grbFuerzas.Controls.Add(Me.lblcmMrxInt)
        Me.grbFuerzas.Controls.Add(Me.txtMrxInt)
        Me.grbFuerzas.Controls.Add(Me.lblcmPrInt)
        Me.grbFuerzas.Controls.Add(Me.txtMryInt)
        Me.grbFuerzas.Controls.Add(Me.lblcmMryInt)
        Me.grbFuerzas.Controls.Add(Me.txtMry)
        Me.grbFuerzas.Controls.Add(Me.lblcmMrx)
        Me.grbFuerzas.Controls.Add(Me.lblLetreroPr)
        Me.grbFuerzas.Controls.Add(Me.txtMrx)
        Me.grbFuerzas.Controls.Add(Me.lblcmMry)
        Me.grbFuerzas.Controls.Add(Me.lblPr)
        Me.grbFuerzas.Controls.Add(Me.lblMrx)
        Me.grbFuerzas.Controls.Add(Me.lblMry)
        Me.grbFuerzas.Controls.Add(Me.lblcmPr)
        Me.grbFuerzas.Controls.Add(Me.txtPr)
        Me.grbFuerzas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbFuerzas.ForeColor = System.Drawing.Color.White
        Me.grbFuerzas.Location = New System.Drawing.Point(178, 361)
        Me.grbFuerzas.Name = "grbFuerzas"
        Me.grbFuerzas.Size = New System.Drawing.Size(310, 207)
        Me.grbFuerzas.TabIndex = 296
        Me.grbFuerzas.TabStop = False
        Me.grbFuerzas.Text = "Fuerzas Requeridas"
        Me.grbFuerzas.Visible = False
        '
        'lblLetreroMcolumna
        '
        Me.lblLetreroMcolumna.BackColor = System.Drawing.Color.Black
        Me.lblLetreroMcolumna.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroMcolumna.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroMcolumna.ForeColor = System.Drawing.Color.White
        Me.lblLetreroMcolumna.Location = New System.Drawing.Point(5, 132)
        Me.lblLetreroMcolumna.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLetreroMcolumna.Name = "lblLetreroMcolumna"
        Me.lblLetreroMcolumna.Size = New System.Drawing.Size(299, 21)
        Me.lblLetreroMcolumna.TabIndex = 219
        Me.lblLetreroMcolumna.Text = "Momentos Diseño en zona central de columna"
        Me.lblLetreroMcolumna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroMcolumna.Visible = False
        '
        'lblcmMxuoxInt
        '
        Me.lblcmMxuoxInt.BackColor = System.Drawing.Color.White
        Me.lblcmMxuoxInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMxuoxInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMxuoxInt.ForeColor = System.Drawing.Color.Black
        Me.lblcmMxuoxInt.Location = New System.Drawing.Point(108, 179)
        Me.lblcmMxuoxInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMxuoxInt.Name = "lblcmMxuoxInt"
        Me.lblcmMxuoxInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMxuoxInt.TabIndex = 217
        Me.lblcmMxuoxInt.Text = "kN-m"
        Me.lblcmMxuoxInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMxuoxInt.Visible = False
        '
        'txtMxuoxInt
        '
        Me.txtMxuoxInt.BackColor = System.Drawing.Color.White
        Me.txtMxuoxInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMxuoxInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMxuoxInt.ForeColor = System.Drawing.Color.Black
        Me.txtMxuoxInt.Location = New System.Drawing.Point(57, 179)
        Me.txtMxuoxInt.Multiline = True
        Me.txtMxuoxInt.Name = "txtMxuoxInt"
        Me.txtMxuoxInt.ReadOnly = True
        Me.txtMxuoxInt.Size = New System.Drawing.Size(50, 21)
        Me.txtMxuoxInt.TabIndex = 218
        Me.txtMxuoxInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMxuoxInt.Visible = False
        '
        'txtMxuoyInt
        '
        Me.txtMxuoyInt.BackColor = System.Drawing.Color.White
        Me.txtMxuoyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMxuoyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMxuoyInt.ForeColor = System.Drawing.Color.Black
        Me.txtMxuoyInt.Location = New System.Drawing.Point(207, 179)
        Me.txtMxuoyInt.Multiline = True
        Me.txtMxuoyInt.Name = "txtMxuoyInt"
        Me.txtMxuoyInt.ReadOnly = True
        Me.txtMxuoyInt.Size = New System.Drawing.Size(50, 21)
        Me.txtMxuoyInt.TabIndex = 216
        Me.txtMxuoyInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMxuoyInt.Visible = False
        '
        'lblcmMxuoyInt
        '
        Me.lblcmMxuoyInt.BackColor = System.Drawing.Color.White
        Me.lblcmMxuoyInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMxuoyInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMxuoyInt.ForeColor = System.Drawing.Color.Black
        Me.lblcmMxuoyInt.Location = New System.Drawing.Point(258, 179)
        Me.lblcmMxuoyInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMxuoyInt.Name = "lblcmMxuoyInt"
        Me.lblcmMxuoyInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMxuoyInt.TabIndex = 215
        Me.lblcmMxuoyInt.Text = "kN-m"
        Me.lblcmMxuoyInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMxuoyInt.Visible = False
        '
        'txtMxuoy
        '
        Me.txtMxuoy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMxuoy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMxuoy.ForeColor = System.Drawing.Color.Black
        Me.txtMxuoy.Location = New System.Drawing.Point(207, 157)
        Me.txtMxuoy.Multiline = True
        Me.txtMxuoy.Name = "txtMxuoy"
        Me.txtMxuoy.Size = New System.Drawing.Size(50, 21)
        Me.txtMxuoy.TabIndex = 5
        Me.txtMxuoy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMxuoy.Visible = False
        '
        'lblcmMxuox
        '
        Me.lblcmMxuox.BackColor = System.Drawing.Color.White
        Me.lblcmMxuox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMxuox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMxuox.ForeColor = System.Drawing.Color.Black
        Me.lblcmMxuox.Location = New System.Drawing.Point(108, 157)
        Me.lblcmMxuox.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMxuox.Name = "lblcmMxuox"
        Me.lblcmMxuox.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMxuox.TabIndex = 212
        Me.lblcmMxuox.Text = "Ton-m"
        Me.lblcmMxuox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMxuox.Visible = False
        '
        'txtMxuox
        '
        Me.txtMxuox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMxuox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMxuox.ForeColor = System.Drawing.Color.Black
        Me.txtMxuox.Location = New System.Drawing.Point(57, 157)
        Me.txtMxuox.Multiline = True
        Me.txtMxuox.Name = "txtMxuox"
        Me.txtMxuox.Size = New System.Drawing.Size(50, 21)
        Me.txtMxuox.TabIndex = 4
        Me.txtMxuox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMxuox.Visible = False
        '
        'lblLetreroMomExt
        '
        Me.lblLetreroMomExt.BackColor = System.Drawing.Color.Black
        Me.lblLetreroMomExt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroMomExt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroMomExt.ForeColor = System.Drawing.Color.White
        Me.lblLetreroMomExt.Location = New System.Drawing.Point(5, 61)
        Me.lblLetreroMomExt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLetreroMomExt.Name = "lblLetreroMomExt"
        Me.lblLetreroMomExt.Size = New System.Drawing.Size(299, 21)
        Me.lblLetreroMomExt.TabIndex = 200
        Me.lblLetreroMomExt.Text = "Momentos de Diseño en los extremos"
        Me.lblLetreroMomExt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroMomExt.Visible = False
        '
        'lblcmMxuoy
        '
        Me.lblcmMxuoy.BackColor = System.Drawing.Color.White
        Me.lblcmMxuoy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMxuoy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMxuoy.ForeColor = System.Drawing.Color.Black
        Me.lblcmMxuoy.Location = New System.Drawing.Point(258, 157)
        Me.lblcmMxuoy.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMxuoy.Name = "lblcmMxuoy"
        Me.lblcmMxuoy.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMxuoy.TabIndex = 214
        Me.lblcmMxuoy.Text = "Ton-m"
        Me.lblcmMxuoy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMxuoy.Visible = False
        '
        'lblMxuox
        '
        Me.lblMxuox.BackColor = System.Drawing.Color.White
        Me.lblMxuox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMxuox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMxuox.ForeColor = System.Drawing.Color.Black
        Me.lblMxuox.Location = New System.Drawing.Point(5, 168)
        Me.lblMxuox.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMxuox.Name = "lblMxuox"
        Me.lblMxuox.Size = New System.Drawing.Size(50, 21)
        Me.lblMxuox.TabIndex = 211
        Me.lblMxuox.Text = "Muox ="
        Me.lblMxuox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMxuox.Visible = False
        '
        'lbltxtMxuoy
        '
        Me.lbltxtMxuoy.BackColor = System.Drawing.Color.White
        Me.lbltxtMxuoy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltxtMxuoy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltxtMxuoy.ForeColor = System.Drawing.Color.Black
        Me.lbltxtMxuoy.Location = New System.Drawing.Point(155, 167)
        Me.lbltxtMxuoy.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltxtMxuoy.Name = "lbltxtMxuoy"
        Me.lbltxtMxuoy.Size = New System.Drawing.Size(50, 21)
        Me.lbltxtMxuoy.TabIndex = 213
        Me.lbltxtMxuoy.Text = "Muoy ="
        Me.lbltxtMxuoy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbltxtMxuoy.Visible = False
        '
        'lblcmMrxInt
        '
        Me.lblcmMrxInt.BackColor = System.Drawing.Color.White
        Me.lblcmMrxInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMrxInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMrxInt.ForeColor = System.Drawing.Color.Black
        Me.lblcmMrxInt.Location = New System.Drawing.Point(108, 107)
        Me.lblcmMrxInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMrxInt.Name = "lblcmMrxInt"
        Me.lblcmMrxInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMrxInt.TabIndex = 207
        Me.lblcmMrxInt.Text = "kN-m"
        Me.lblcmMrxInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMrxInt.Visible = False
        '
        'txtMrxInt
        '
        Me.txtMrxInt.BackColor = System.Drawing.Color.White
        Me.txtMrxInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMrxInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMrxInt.ForeColor = System.Drawing.Color.Black
        Me.txtMrxInt.Location = New System.Drawing.Point(57, 107)
        Me.txtMrxInt.Multiline = True
        Me.txtMrxInt.Name = "txtMrxInt"
        Me.txtMrxInt.ReadOnly = True
        Me.txtMrxInt.Size = New System.Drawing.Size(50, 21)
        Me.txtMrxInt.TabIndex = 208
        Me.txtMrxInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMrxInt.Visible = False
        '
        'txtMryInt
        '
        Me.txtMryInt.BackColor = System.Drawing.Color.White
        Me.txtMryInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMryInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMryInt.ForeColor = System.Drawing.Color.Black
        Me.txtMryInt.Location = New System.Drawing.Point(207, 107)
        Me.txtMryInt.Multiline = True
        Me.txtMryInt.Name = "txtMryInt"
        Me.txtMryInt.ReadOnly = True
        Me.txtMryInt.Size = New System.Drawing.Size(50, 21)
        Me.txtMryInt.TabIndex = 204
        Me.txtMryInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMryInt.Visible = False
        '
        'lblcmMryInt
        '
        Me.lblcmMryInt.BackColor = System.Drawing.Color.White
        Me.lblcmMryInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMryInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMryInt.ForeColor = System.Drawing.Color.Black
        Me.lblcmMryInt.Location = New System.Drawing.Point(258, 107)
        Me.lblcmMryInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMryInt.Name = "lblcmMryInt"
        Me.lblcmMryInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMryInt.TabIndex = 203
        Me.lblcmMryInt.Text = "kN-m"
        Me.lblcmMryInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMryInt.Visible = False
        '
        'txtMry
        '
        Me.txtMry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMry.ForeColor = System.Drawing.Color.Black
        Me.txtMry.Location = New System.Drawing.Point(207, 85)
        Me.txtMry.Multiline = True
        Me.txtMry.Name = "txtMry"
        Me.txtMry.Size = New System.Drawing.Size(50, 21)
        Me.txtMry.TabIndex = 4
        Me.txtMry.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMry.Visible = False
        '
        'lblcmMrx
        '
        Me.lblcmMrx.BackColor = System.Drawing.Color.White
        Me.lblcmMrx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMrx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMrx.ForeColor = System.Drawing.Color.Black
        Me.lblcmMrx.Location = New System.Drawing.Point(108, 85)
        Me.lblcmMrx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMrx.Name = "lblcmMrx"
        Me.lblcmMrx.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMrx.TabIndex = 144
        Me.lblcmMrx.Text = "Ton-m"
        Me.lblcmMrx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMrx.Visible = False
        '
        'txtMrx
        '
        Me.txtMrx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMrx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMrx.ForeColor = System.Drawing.Color.Black
        Me.txtMrx.Location = New System.Drawing.Point(57, 85)
        Me.txtMrx.Multiline = True
        Me.txtMrx.Name = "txtMrx"
        Me.txtMrx.Size = New System.Drawing.Size(50, 21)
        Me.txtMrx.TabIndex = 3
        Me.txtMrx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMrx.Visible = False
        '
        'lblcmMry
        '
        Me.lblcmMry.BackColor = System.Drawing.Color.White
        Me.lblcmMry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMry.ForeColor = System.Drawing.Color.Black
        Me.lblcmMry.Location = New System.Drawing.Point(258, 85)
        Me.lblcmMry.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMry.Name = "lblcmMry"
        Me.lblcmMry.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMry.TabIndex = 173
        Me.lblcmMry.Text = "Ton-m"
        Me.lblcmMry.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMry.Visible = False
        '
        'lblMrx
        '
        Me.lblMrx.BackColor = System.Drawing.Color.White
        Me.lblMrx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMrx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMrx.ForeColor = System.Drawing.Color.Black
        Me.lblMrx.Location = New System.Drawing.Point(5, 96)
        Me.lblMrx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMrx.Name = "lblMrx"
        Me.lblMrx.Size = New System.Drawing.Size(50, 21)
        Me.lblMrx.TabIndex = 143
        Me.lblMrx.Text = "Muox ="
        Me.lblMrx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMrx.Visible = False
        '
        'lblMry
        '
        Me.lblMry.BackColor = System.Drawing.Color.White
        Me.lblMry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMry.ForeColor = System.Drawing.Color.Black
        Me.lblMry.Location = New System.Drawing.Point(155, 95)
        Me.lblMry.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMry.Name = "lblMry"
        Me.lblMry.Size = New System.Drawing.Size(50, 21)
        Me.lblMry.TabIndex = 145
        Me.lblMry.Text = "Muoy ="
        Me.lblMry.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMry.Visible = False
        '
        'txtSumaCompleta
        '
        Me.txtSumaCompleta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSumaCompleta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSumaCompleta.Location = New System.Drawing.Point(312, 585)
        Me.txtSumaCompleta.Multiline = True
        Me.txtSumaCompleta.Name = "txtSumaCompleta"
        Me.txtSumaCompleta.Size = New System.Drawing.Size(40, 21)
        Me.txtSumaCompleta.TabIndex = 298
        Me.txtSumaCompleta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSumaCompleta.Visible = False
        '
        'lblLetreroCompleta
        '
        Me.lblLetreroCompleta.BackColor = System.Drawing.Color.Red
        Me.lblLetreroCompleta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroCompleta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroCompleta.ForeColor = System.Drawing.Color.White
        Me.lblLetreroCompleta.Location = New System.Drawing.Point(177, 576)
        Me.lblLetreroCompleta.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLetreroCompleta.Name = "lblLetreroCompleta"
        Me.lblLetreroCompleta.Size = New System.Drawing.Size(133, 35)
        Me.lblLetreroCompleta.TabIndex = 297
        Me.lblLetreroCompleta.Text = "Suma Interacción en Columna completa"
        Me.lblLetreroCompleta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroCompleta.Visible = False
        '
        'txtTipoPatinComp
        '
        Me.txtTipoPatinComp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTipoPatinComp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoPatinComp.Location = New System.Drawing.Point(698, 260)
        Me.txtTipoPatinComp.Name = "txtTipoPatinComp"
        Me.txtTipoPatinComp.Size = New System.Drawing.Size(92, 22)
        Me.txtTipoPatinComp.TabIndex = 302
        Me.txtTipoPatinComp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTipoPatinComp.Visible = False
        '
        'lblTipoPatinComp
        '
        Me.lblTipoPatinComp.BackColor = System.Drawing.Color.Maroon
        Me.lblTipoPatinComp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTipoPatinComp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoPatinComp.ForeColor = System.Drawing.Color.White
        Me.lblTipoPatinComp.Location = New System.Drawing.Point(656, 260)
        Me.lblTipoPatinComp.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTipoPatinComp.Name = "lblTipoPatinComp"
        Me.lblTipoPatinComp.Size = New System.Drawing.Size(40, 22)
        Me.lblTipoPatinComp.TabIndex = 301
        Me.lblTipoPatinComp.Text = "Patín"
        Me.lblTipoPatinComp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTipoPatinComp.Visible = False
        '
        'txtTipoAlmaComp
        '
        Me.txtTipoAlmaComp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTipoAlmaComp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoAlmaComp.Location = New System.Drawing.Point(987, 259)
        Me.txtTipoAlmaComp.Name = "txtTipoAlmaComp"
        Me.txtTipoAlmaComp.Size = New System.Drawing.Size(92, 22)
        Me.txtTipoAlmaComp.TabIndex = 300
        Me.txtTipoAlmaComp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTipoAlmaComp.Visible = False
        '
        'lblTipoAlmaComp
        '
        Me.lblTipoAlmaComp.BackColor = System.Drawing.Color.Maroon
        Me.lblTipoAlmaComp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTipoAlmaComp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoAlmaComp.ForeColor = System.Drawing.Color.White
        Me.lblTipoAlmaComp.Location = New System.Drawing.Point(941, 259)
        Me.lblTipoAlmaComp.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTipoAlmaComp.Name = "lblTipoAlmaComp"
        Me.lblTipoAlmaComp.Size = New System.Drawing.Size(44, 22)
        Me.lblTipoAlmaComp.TabIndex = 299
        Me.lblTipoAlmaComp.Text = "Alma"
        Me.lblTipoAlmaComp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTipoAlmaComp.Visible = False
        '
        'txtTipoPatinFlexoCom
        '
        Me.txtTipoPatinFlexoCom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTipoPatinFlexoCom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoPatinFlexoCom.Location = New System.Drawing.Point(698, 286)
        Me.txtTipoPatinFlexoCom.Name = "txtTipoPatinFlexoCom"
        Me.txtTipoPatinFlexoCom.Size = New System.Drawing.Size(92, 22)
        Me.txtTipoPatinFlexoCom.TabIndex = 306
        Me.txtTipoPatinFlexoCom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTipoPatinFlexoCom.Visible = False
        '
        'lblTipoPatinFlexoCom
        '
        Me.lblTipoPatinFlexoCom.BackColor = System.Drawing.Color.Maroon
        Me.lblTipoPatinFlexoCom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTipoPatinFlexoCom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoPatinFlexoCom.ForeColor = System.Drawing.Color.White
        Me.lblTipoPatinFlexoCom.Location = New System.Drawing.Point(656, 287)
        Me.lblTipoPatinFlexoCom.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTipoPatinFlexoCom.Name = "lblTipoPatinFlexoCom"
        Me.lblTipoPatinFlexoCom.Size = New System.Drawing.Size(40, 22)
        Me.lblTipoPatinFlexoCom.TabIndex = 305
        Me.lblTipoPatinFlexoCom.Text = "Patín"
        Me.lblTipoPatinFlexoCom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTipoPatinFlexoCom.Visible = False
        '
        'txtTipoAlmaFlexoCom
        '
        Me.txtTipoAlmaFlexoCom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTipoAlmaFlexoCom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoAlmaFlexoCom.Location = New System.Drawing.Point(987, 286)
        Me.txtTipoAlmaFlexoCom.Name = "txtTipoAlmaFlexoCom"
        Me.txtTipoAlmaFlexoCom.Size = New System.Drawing.Size(92, 22)
        Me.txtTipoAlmaFlexoCom.TabIndex = 304
        Me.txtTipoAlmaFlexoCom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTipoAlmaFlexoCom.Visible = False
        '
        'lblTipoAlmaFlexoCom
        '
        Me.lblTipoAlmaFlexoCom.BackColor = System.Drawing.Color.Maroon
        Me.lblTipoAlmaFlexoCom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTipoAlmaFlexoCom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoAlmaFlexoCom.ForeColor = System.Drawing.Color.White
        Me.lblTipoAlmaFlexoCom.Location = New System.Drawing.Point(941, 287)
        Me.lblTipoAlmaFlexoCom.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTipoAlmaFlexoCom.Name = "lblTipoAlmaFlexoCom"
        Me.lblTipoAlmaFlexoCom.Size = New System.Drawing.Size(44, 22)
        Me.lblTipoAlmaFlexoCom.TabIndex = 303
        Me.lblTipoAlmaFlexoCom.Text = "Alma"
        Me.lblTipoAlmaFlexoCom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTipoAlmaFlexoCom.Visible = False
        '
        'btnGuardaCargas
        '
        Me.btnGuardaCargas.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnGuardaCargas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGuardaCargas.ForeColor = System.Drawing.Color.White
        Me.btnGuardaCargas.Location = New System.Drawing.Point(491, 364)
        Me.btnGuardaCargas.Name = "btnGuardaCargas"
        Me.btnGuardaCargas.Size = New System.Drawing.Size(69, 41)
        Me.btnGuardaCargas.TabIndex = 307
        Me.btnGuardaCargas.Text = "Guarda Cargas"
        Me.btnGuardaCargas.UseVisualStyleBackColor = False
        '
        'lblTipoCompresion
        '
        Me.lblTipoCompresion.BackColor = System.Drawing.Color.Maroon
        Me.lblTipoCompresion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTipoCompresion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoCompresion.ForeColor = System.Drawing.Color.White
        Me.lblTipoCompresion.Location = New System.Drawing.Point(793, 260)
        Me.lblTipoCompresion.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTipoCompresion.Name = "lblTipoCompresion"
        Me.lblTipoCompresion.Size = New System.Drawing.Size(145, 22)
        Me.lblTipoCompresion.TabIndex = 308
        Me.lblTipoCompresion.Text = "Tipo Compresión"
        Me.lblTipoCompresion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTipoCompresion.Visible = False
        '
        'lblTipoFlexoCom
        '
        Me.lblTipoFlexoCom.BackColor = System.Drawing.Color.Maroon
        Me.lblTipoFlexoCom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTipoFlexoCom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoFlexoCom.ForeColor = System.Drawing.Color.White
        Me.lblTipoFlexoCom.Location = New System.Drawing.Point(793, 287)
        Me.lblTipoFlexoCom.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTipoFlexoCom.Name = "lblTipoFlexoCom"
        Me.lblTipoFlexoCom.Size = New System.Drawing.Size(145, 22)
        Me.lblTipoFlexoCom.TabIndex = 309
        Me.lblTipoFlexoCom.Text = "Tipo Flexocompresión"
        Me.lblTipoFlexoCom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTipoFlexoCom.Visible = False
        '
        'lblEscoge
        '
        Me.lblEscoge.BackColor = System.Drawing.Color.Green
        Me.lblEscoge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEscoge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEscoge.ForeColor = System.Drawing.Color.White
        Me.lblEscoge.Location = New System.Drawing.Point(566, 367)
        Me.lblEscoge.Name = "lblEscoge"
        Me.lblEscoge.Size = New System.Drawing.Size(78, 35)
        Me.lblEscoge.TabIndex = 310
        Me.lblEscoge.Text = "Escoge un perfil"
        Me.lblEscoge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEscoge.Visible = False
        '
        'lblLongitudes
        '
        Me.lblLongitudes.BackColor = System.Drawing.Color.White
        Me.lblLongitudes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLongitudes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLongitudes.ForeColor = System.Drawing.Color.Black
        Me.lblLongitudes.Location = New System.Drawing.Point(193, 330)
        Me.lblLongitudes.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLongitudes.Name = "lblLongitudes"
        Me.lblLongitudes.Size = New System.Drawing.Size(116, 21)
        Me.lblLongitudes.TabIndex = 133
        Me.lblLongitudes.Text = "Lx = Ly = Lz = Lb ="
        Me.lblLongitudes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLongitudes.Visible = False
        '
        'lblcmL
        '
        Me.lblcmL.BackColor = System.Drawing.Color.White
        Me.lblcmL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmL.ForeColor = System.Drawing.Color.Black
        Me.lblcmL.Location = New System.Drawing.Point(362, 330)
        Me.lblcmL.Name = "lblcmL"
        Me.lblcmL.Size = New System.Drawing.Size(30, 21)
        Me.lblcmL.TabIndex = 167
        Me.lblcmL.Text = "cm"
        Me.lblcmL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmL.Visible = False
        '
        'txtL
        '
        Me.txtL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtL.ForeColor = System.Drawing.Color.Black
        Me.txtL.Location = New System.Drawing.Point(311, 330)
        Me.txtL.Multiline = True
        Me.txtL.Name = "txtL"
        Me.txtL.Size = New System.Drawing.Size(50, 21)
        Me.txtL.TabIndex = 1
        Me.txtL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtL.Visible = False
        '
        'frmDatosIRFlexoCompresion
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1084, 662)
        Me.Controls.Add(Me.lblEscoge)
        Me.Controls.Add(Me.lblTipoFlexoCom)
        Me.Controls.Add(Me.lblTipoCompresion)
        Me.Controls.Add(Me.btnGuardaCargas)
        Me.Controls.Add(Me.txtTipoPatinFlexoCom)
        Me.Controls.Add(Me.lblTipoPatinFlexoCom)
        Me.Controls.Add(Me.txtTipoAlmaFlexoCom)
        Me.Controls.Add(Me.lblTipoAlmaFlexoCom)
        Me.Controls.Add(Me.txtTipoPatinComp)
        Me.Controls.Add(Me.txtL)
        Me.Controls.Add(Me.lblcmL)
        Me.Controls.Add(Me.lblTipoPatinComp)
        Me.Controls.Add(Me.txtTipoAlmaComp)
        Me.Controls.Add(Me.lblLongitudes)
        Me.Controls.Add(Me.lblTipoAlmaComp)
        Me.Controls.Add(Me.txtSumaCompleta)
        Me.Controls.Add(Me.lblLetreroCompleta)
        Me.Controls.Add(Me.grbFuerzas)
        Me.Controls.Add(Me.lblLetreroInicial)
        Me.Controls.Add(Me.btnAISC)
        Me.Controls.Add(Me.btnRCDF)
        Me.Controls.Add(Me.lblEscogePerfil)
        Me.Controls.Add(Me.pbxEjem2SinY)
        Me.Controls.Add(Me.pbxEjemploPrimero)
        Me.Controls.Add(Me.pbxEjem1SinY)
        Me.Controls.Add(Me.lblFy)
        Me.Controls.Add(Me.lblAcero)
        Me.Controls.Add(Me.btnCalculaResistenciaFlexion)
        Me.Controls.Add(Me.pbxEjemploSegundo)
        Me.Controls.Add(Me.btnCalculaSegundoOrden)
        Me.Controls.Add(Me.btnCalculaResistenciaFlexoCompresion)
        Me.Controls.Add(Me.btnCalculaResistenciaCompresion)
        Me.Controls.Add(Me.txtSumaExtremos)
        Me.Controls.Add(Me.lblSumaExtremos)
        Me.Controls.Add(Me.grbResistencias)
        Me.Controls.Add(Me.pbxEjemplo)
        Me.Controls.Add(Me.grbMedidas)
        Me.Controls.Add(Me.pbxSeccion)
        Me.Controls.Add(Me.grbSeccion)
        Me.Controls.Add(Me.gridTabla)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmDatosIRFlexoCompresion"
        Me.Text = "FlexoCompresión de secciones IR"
        CType(Me.gridTabla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IRDataSet5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbSeccion.ResumeLayout(False)
        CType(Me.pbxSeccion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbMedidas.ResumeLayout(False)
        CType(Me.pbxEjemplo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbResistencias.ResumeLayout(False)
        Me.grbResistencias.PerformLayout()
        CType(Me.pbxEjemploSegundo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEjem1SinY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEjemploPrimero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEjem2SinY, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbFuerzas.ResumeLayout(False)
        Me.grbFuerzas.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

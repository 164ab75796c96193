Partial Class frmDatosIRTension
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDatosIRTension))
        Me.gridTabla = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NombreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AreaCm2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TwCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BfCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TfCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KdisCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DTornilloDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PesoKgmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B2tfDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HtwDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IxCm4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZxCm3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SxCm3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RxCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IyCm4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZyCm3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SyCm3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RyCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JCm4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CwCm6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IRDataSet1 = New Guia_Estudiantil.IRDataSet1()
        Me.btnResistenciaTension = New System.Windows.Forms.Button()
        Me.grbSeccion = New System.Windows.Forms.GroupBox()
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
        Me.lblFy = New System.Windows.Forms.Label()
        Me.lblFu = New System.Windows.Forms.Label()
        Me.lblAcero = New System.Windows.Forms.Label()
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
        Me.lblcmPRFluenciaInt = New System.Windows.Forms.Label()
        Me.lblPrFluenciaInt = New System.Windows.Forms.Label()
        Me.lblcmPRFluencia = New System.Windows.Forms.Label()
        Me.lblPrFluencia = New System.Windows.Forms.Label()
        Me.lblRFluencia = New System.Windows.Forms.Label()
        Me.IRTableAdapter = New Guia_Estudiantil.IRDataSet1TableAdapters.IRTableAdapter()
        Me.lblLetreroInicial = New System.Windows.Forms.Label()
        Me.lblcmDt = New System.Windows.Forms.Label()
        Me.txtDt = New System.Windows.Forms.TextBox()
        Me.lblDt = New System.Windows.Forms.Label()
        Me.lblDiametro = New System.Windows.Forms.Label()
        Me.lblLongitud = New System.Windows.Forms.Label()
        Me.lblcmL = New System.Windows.Forms.Label()
        Me.txtL = New System.Windows.Forms.TextBox()
        Me.lblL = New System.Windows.Forms.Label()
        Me.lblNumVerticalAlma = New System.Windows.Forms.Label()
        Me.lblcmna = New System.Windows.Forms.Label()
        Me.txtna = New System.Windows.Forms.TextBox()
        Me.lblna = New System.Windows.Forms.Label()
        Me.lblNumLineas = New System.Windows.Forms.Label()
        Me.lblcmnh = New System.Windows.Forms.Label()
        Me.txtnh = New System.Windows.Forms.TextBox()
        Me.lblnh = New System.Windows.Forms.Label()
        Me.lblGramil = New System.Windows.Forms.Label()
        Me.lblcmg1 = New System.Windows.Forms.Label()
        Me.txtg1 = New System.Windows.Forms.TextBox()
        Me.lblg1 = New System.Windows.Forms.Label()
        Me.btnGuardaDatos = New System.Windows.Forms.Button()
        Me.lblResistenciaFluencia = New System.Windows.Forms.Label()
        Me.lblResistenciaFractura = New System.Windows.Forms.Label()
        Me.lblcmPrFracInt = New System.Windows.Forms.Label()
        Me.lblPrFracInt = New System.Windows.Forms.Label()
        Me.lblcmPrFrac = New System.Windows.Forms.Label()
        Me.lblPrFrac = New System.Windows.Forms.Label()
        Me.lblRFractura = New System.Windows.Forms.Label()
        Me.lblResistenciaMaxima = New System.Windows.Forms.Label()
        Me.lblcmPrMaxInt = New System.Windows.Forms.Label()
        Me.lblPrMaxInt = New System.Windows.Forms.Label()
        Me.lblcmPrMax = New System.Windows.Forms.Label()
        Me.lblPrMax = New System.Windows.Forms.Label()
        Me.lblRmax = New System.Windows.Forms.Label()
        Me.btnAISC = New System.Windows.Forms.Button()
        Me.btnRCDF = New System.Windows.Forms.Button()
        Me.lblEscogeEspecificaciones = New System.Windows.Forms.Label()
        Me.pbxIRAlma = New System.Windows.Forms.PictureBox()
        Me.pbxIRPatin = New System.Windows.Forms.PictureBox()
        Me.pbxIRTodo = New System.Windows.Forms.PictureBox()
        Me.pbxIRSoldada = New System.Windows.Forms.PictureBox()
        Me.lblEscogePerfil = New System.Windows.Forms.Label()
        CType(Me.gridTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IRDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbSeccion.SuspendLayout()
        CType(Me.pbxSeccion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbMedidas.SuspendLayout()
        CType(Me.pbxEjemplo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxIRAlma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxIRPatin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxIRTodo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxIRSoldada, System.ComponentModel.ISupportInitialize).BeginInit()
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
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.139131!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridTabla.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.gridTabla.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridTabla.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.NombreDataGridViewTextBoxColumn, Me.AreaCm2DataGridViewTextBoxColumn, Me.DCmDataGridViewTextBoxColumn, Me.HCmDataGridViewTextBoxColumn, Me.TwCmDataGridViewTextBoxColumn, Me.BfCmDataGridViewTextBoxColumn, Me.TfCmDataGridViewTextBoxColumn, Me.KdisCmDataGridViewTextBoxColumn, Me.GCmDataGridViewTextBoxColumn, Me.DTornilloDataGridViewTextBoxColumn, Me.PesoKgmDataGridViewTextBoxColumn, Me.B2tfDataGridViewTextBoxColumn, Me.HtwDataGridViewTextBoxColumn, Me.IxCm4DataGridViewTextBoxColumn, Me.ZxCm3DataGridViewTextBoxColumn, Me.SxCm3DataGridViewTextBoxColumn, Me.RxCmDataGridViewTextBoxColumn, Me.IyCm4DataGridViewTextBoxColumn, Me.ZyCm3DataGridViewTextBoxColumn, Me.SyCm3DataGridViewTextBoxColumn, Me.RyCmDataGridViewTextBoxColumn, Me.JCm4DataGridViewTextBoxColumn, Me.CwCm6DataGridViewTextBoxColumn})
        Me.gridTabla.DataSource = Me.IRBindingSource
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.gridTabla.DefaultCellStyle = DataGridViewCellStyle20
        Me.gridTabla.Enabled = False
        Me.gridTabla.Location = New System.Drawing.Point(182, 11)
        Me.gridTabla.Name = "gridTabla"
        Me.gridTabla.ReadOnly = True
        Me.gridTabla.RowTemplate.Height = 24
        Me.gridTabla.Size = New System.Drawing.Size(897, 224)
        Me.gridTabla.TabIndex = 1
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.Format = "N0"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.IDDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle21
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Width = 40
        '
        'NombreDataGridViewTextBoxColumn
        '
        Me.NombreDataGridViewTextBoxColumn.DataPropertyName = "Nombre"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NombreDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle22
        Me.NombreDataGridViewTextBoxColumn.HeaderText = "Nombre"
        Me.NombreDataGridViewTextBoxColumn.Name = "NombreDataGridViewTextBoxColumn"
        Me.NombreDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AreaCm2DataGridViewTextBoxColumn
        '
        Me.AreaCm2DataGridViewTextBoxColumn.DataPropertyName = "Area cm2"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.Format = "N2"
        DataGridViewCellStyle23.NullValue = Nothing
        Me.AreaCm2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle23
        Me.AreaCm2DataGridViewTextBoxColumn.HeaderText = "Area cm2"
        Me.AreaCm2DataGridViewTextBoxColumn.Name = "AreaCm2DataGridViewTextBoxColumn"
        Me.AreaCm2DataGridViewTextBoxColumn.ReadOnly = True
        Me.AreaCm2DataGridViewTextBoxColumn.Width = 90
        '
        'DCmDataGridViewTextBoxColumn
        '
        Me.DCmDataGridViewTextBoxColumn.DataPropertyName = "d cm"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.Format = "N2"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.DCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle24
        Me.DCmDataGridViewTextBoxColumn.HeaderText = "d cm"
        Me.DCmDataGridViewTextBoxColumn.Name = "DCmDataGridViewTextBoxColumn"
        Me.DCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.DCmDataGridViewTextBoxColumn.Width = 60
        '
        'HCmDataGridViewTextBoxColumn
        '
        Me.HCmDataGridViewTextBoxColumn.DataPropertyName = "h cm"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.Format = "N2"
        DataGridViewCellStyle25.NullValue = Nothing
        Me.HCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle25
        Me.HCmDataGridViewTextBoxColumn.HeaderText = "h cm"
        Me.HCmDataGridViewTextBoxColumn.Name = "HCmDataGridViewTextBoxColumn"
        Me.HCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.HCmDataGridViewTextBoxColumn.Width = 60
        '
        'TwCmDataGridViewTextBoxColumn
        '
        Me.TwCmDataGridViewTextBoxColumn.DataPropertyName = "tw cm"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.Format = "N2"
        DataGridViewCellStyle26.NullValue = Nothing
        Me.TwCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle26
        Me.TwCmDataGridViewTextBoxColumn.HeaderText = "ta cm"
        Me.TwCmDataGridViewTextBoxColumn.Name = "TwCmDataGridViewTextBoxColumn"
        Me.TwCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.TwCmDataGridViewTextBoxColumn.Width = 70
        '
        'BfCmDataGridViewTextBoxColumn
        '
        Me.BfCmDataGridViewTextBoxColumn.DataPropertyName = "bf cm"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle27.Format = "N2"
        DataGridViewCellStyle27.NullValue = Nothing
        Me.BfCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle27
        Me.BfCmDataGridViewTextBoxColumn.HeaderText = "bp cm"
        Me.BfCmDataGridViewTextBoxColumn.Name = "BfCmDataGridViewTextBoxColumn"
        Me.BfCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.BfCmDataGridViewTextBoxColumn.Width = 70
        '
        'TfCmDataGridViewTextBoxColumn
        '
        Me.TfCmDataGridViewTextBoxColumn.DataPropertyName = "tf cm"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.TfCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.TfCmDataGridViewTextBoxColumn.HeaderText = "tp cm"
        Me.TfCmDataGridViewTextBoxColumn.Name = "TfCmDataGridViewTextBoxColumn"
        Me.TfCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.TfCmDataGridViewTextBoxColumn.Width = 70
        '
        'KdisCmDataGridViewTextBoxColumn
        '
        Me.KdisCmDataGridViewTextBoxColumn.DataPropertyName = "kdis cm"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.KdisCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.KdisCmDataGridViewTextBoxColumn.HeaderText = "k cm"
        Me.KdisCmDataGridViewTextBoxColumn.Name = "KdisCmDataGridViewTextBoxColumn"
        Me.KdisCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.KdisCmDataGridViewTextBoxColumn.Width = 60
        '
        'GCmDataGridViewTextBoxColumn
        '
        Me.GCmDataGridViewTextBoxColumn.DataPropertyName = "g cm"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.GCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.GCmDataGridViewTextBoxColumn.HeaderText = "g cm"
        Me.GCmDataGridViewTextBoxColumn.Name = "GCmDataGridViewTextBoxColumn"
        Me.GCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.GCmDataGridViewTextBoxColumn.Width = 60
        '
        'DTornilloDataGridViewTextBoxColumn
        '
        Me.DTornilloDataGridViewTextBoxColumn.DataPropertyName = "D tornillo"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DTornilloDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.DTornilloDataGridViewTextBoxColumn.HeaderText = "D tor"
        Me.DTornilloDataGridViewTextBoxColumn.Name = "DTornilloDataGridViewTextBoxColumn"
        Me.DTornilloDataGridViewTextBoxColumn.ReadOnly = True
        Me.DTornilloDataGridViewTextBoxColumn.Width = 70
        '
        'PesoKgmDataGridViewTextBoxColumn
        '
        Me.PesoKgmDataGridViewTextBoxColumn.DataPropertyName = "peso kg/m"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.PesoKgmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.PesoKgmDataGridViewTextBoxColumn.HeaderText = "peso kg/m"
        Me.PesoKgmDataGridViewTextBoxColumn.Name = "PesoKgmDataGridViewTextBoxColumn"
        Me.PesoKgmDataGridViewTextBoxColumn.ReadOnly = True
        Me.PesoKgmDataGridViewTextBoxColumn.Width = 90
        '
        'B2tfDataGridViewTextBoxColumn
        '
        Me.B2tfDataGridViewTextBoxColumn.DataPropertyName = "b-2tf"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.B2tfDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.B2tfDataGridViewTextBoxColumn.HeaderText = "b / 2tp"
        Me.B2tfDataGridViewTextBoxColumn.Name = "B2tfDataGridViewTextBoxColumn"
        Me.B2tfDataGridViewTextBoxColumn.ReadOnly = True
        Me.B2tfDataGridViewTextBoxColumn.Width = 80
        '
        'HtwDataGridViewTextBoxColumn
        '
        Me.HtwDataGridViewTextBoxColumn.DataPropertyName = "h-tw"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.HtwDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.HtwDataGridViewTextBoxColumn.HeaderText = "h / ta"
        Me.HtwDataGridViewTextBoxColumn.Name = "HtwDataGridViewTextBoxColumn"
        Me.HtwDataGridViewTextBoxColumn.ReadOnly = True
        Me.HtwDataGridViewTextBoxColumn.Width = 80
        '
        'IxCm4DataGridViewTextBoxColumn
        '
        Me.IxCm4DataGridViewTextBoxColumn.DataPropertyName = "Ix cm4"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.IxCm4DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.IxCm4DataGridViewTextBoxColumn.HeaderText = "Ix cm4"
        Me.IxCm4DataGridViewTextBoxColumn.Name = "IxCm4DataGridViewTextBoxColumn"
        Me.IxCm4DataGridViewTextBoxColumn.ReadOnly = True
        Me.IxCm4DataGridViewTextBoxColumn.Width = 80
        '
        'ZxCm3DataGridViewTextBoxColumn
        '
        Me.ZxCm3DataGridViewTextBoxColumn.DataPropertyName = "Zx cm3"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.ZxCm3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.ZxCm3DataGridViewTextBoxColumn.HeaderText = "Zx cm3"
        Me.ZxCm3DataGridViewTextBoxColumn.Name = "ZxCm3DataGridViewTextBoxColumn"
        Me.ZxCm3DataGridViewTextBoxColumn.ReadOnly = True
        Me.ZxCm3DataGridViewTextBoxColumn.Width = 80
        '
        'SxCm3DataGridViewTextBoxColumn
        '
        Me.SxCm3DataGridViewTextBoxColumn.DataPropertyName = "Sx cm3"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.SxCm3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.SxCm3DataGridViewTextBoxColumn.HeaderText = "Sx cm3"
        Me.SxCm3DataGridViewTextBoxColumn.Name = "SxCm3DataGridViewTextBoxColumn"
        Me.SxCm3DataGridViewTextBoxColumn.ReadOnly = True
        Me.SxCm3DataGridViewTextBoxColumn.Width = 80
        '
        'RxCmDataGridViewTextBoxColumn
        '
        Me.RxCmDataGridViewTextBoxColumn.DataPropertyName = "rx cm"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.RxCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.RxCmDataGridViewTextBoxColumn.HeaderText = "rx cm"
        Me.RxCmDataGridViewTextBoxColumn.Name = "RxCmDataGridViewTextBoxColumn"
        Me.RxCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.RxCmDataGridViewTextBoxColumn.Width = 70
        '
        'IyCm4DataGridViewTextBoxColumn
        '
        Me.IyCm4DataGridViewTextBoxColumn.DataPropertyName = "Iy cm4"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.IyCm4DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.IyCm4DataGridViewTextBoxColumn.HeaderText = "Iy cm4"
        Me.IyCm4DataGridViewTextBoxColumn.Name = "IyCm4DataGridViewTextBoxColumn"
        Me.IyCm4DataGridViewTextBoxColumn.ReadOnly = True
        Me.IyCm4DataGridViewTextBoxColumn.Width = 80
        '
        'ZyCm3DataGridViewTextBoxColumn
        '
        Me.ZyCm3DataGridViewTextBoxColumn.DataPropertyName = "Zy cm3"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.ZyCm3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle15
        Me.ZyCm3DataGridViewTextBoxColumn.HeaderText = "Zy cm3"
        Me.ZyCm3DataGridViewTextBoxColumn.Name = "ZyCm3DataGridViewTextBoxColumn"
        Me.ZyCm3DataGridViewTextBoxColumn.ReadOnly = True
        Me.ZyCm3DataGridViewTextBoxColumn.Width = 80
        '
        'SyCm3DataGridViewTextBoxColumn
        '
        Me.SyCm3DataGridViewTextBoxColumn.DataPropertyName = "Sy cm3"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.SyCm3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.SyCm3DataGridViewTextBoxColumn.HeaderText = "Sy cm3"
        Me.SyCm3DataGridViewTextBoxColumn.Name = "SyCm3DataGridViewTextBoxColumn"
        Me.SyCm3DataGridViewTextBoxColumn.ReadOnly = True
        Me.SyCm3DataGridViewTextBoxColumn.Width = 80
        '
        'RyCmDataGridViewTextBoxColumn
        '
        Me.RyCmDataGridViewTextBoxColumn.DataPropertyName = "ry cm"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.RyCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle17
        Me.RyCmDataGridViewTextBoxColumn.HeaderText = "ry cm"
        Me.RyCmDataGridViewTextBoxColumn.Name = "RyCmDataGridViewTextBoxColumn"
        Me.RyCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.RyCmDataGridViewTextBoxColumn.Width = 70
        '
        'JCm4DataGridViewTextBoxColumn
        '
        Me.JCm4DataGridViewTextBoxColumn.DataPropertyName = "J cm4"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.JCm4DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.JCm4DataGridViewTextBoxColumn.HeaderText = "J cm4"
        Me.JCm4DataGridViewTextBoxColumn.Name = "JCm4DataGridViewTextBoxColumn"
        Me.JCm4DataGridViewTextBoxColumn.ReadOnly = True
        Me.JCm4DataGridViewTextBoxColumn.Width = 70
        '
        'CwCm6DataGridViewTextBoxColumn
        '
        Me.CwCm6DataGridViewTextBoxColumn.DataPropertyName = "Cw cm6"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.Format = "N0"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.CwCm6DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle19
        Me.CwCm6DataGridViewTextBoxColumn.HeaderText = "Ca cm6"
        Me.CwCm6DataGridViewTextBoxColumn.Name = "CwCm6DataGridViewTextBoxColumn"
        Me.CwCm6DataGridViewTextBoxColumn.ReadOnly = True
        Me.CwCm6DataGridViewTextBoxColumn.Width = 80
        '
        'IRBindingSource
        '
        Me.IRBindingSource.DataMember = "IR"
        Me.IRBindingSource.DataSource = Me.IRDataSet1
        '
        'IRDataSet1
        '
        Me.IRDataSet1.DataSetName = "IRDataSet1"
        Me.IRDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnResistenciaTension
        '
        Me.btnResistenciaTension.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnResistenciaTension.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResistenciaTension.ForeColor = System.Drawing.Color.White
        Me.btnResistenciaTension.Location = New System.Drawing.Point(480, 480)
        Me.btnResistenciaTension.Margin = New System.Windows.Forms.Padding(2)
        Me.btnResistenciaTension.Name = "btnResistenciaTension"
        Me.btnResistenciaTension.Size = New System.Drawing.Size(139, 45)
        Me.btnResistenciaTension.TabIndex = 3
        Me.btnResistenciaTension.Text = "Calcula Resistencia a Tensión"
        Me.btnResistenciaTension.UseVisualStyleBackColor = False
        Me.btnResistenciaTension.Visible = False
        '
        'grbSeccion
        '
        Me.grbSeccion.BackColor = System.Drawing.Color.Black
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
        Me.grbSeccion.ForeColor = System.Drawing.Color.White
        Me.grbSeccion.Location = New System.Drawing.Point(15, 11)
        Me.grbSeccion.Name = "grbSeccion"
        Me.grbSeccion.Size = New System.Drawing.Size(149, 271)
        Me.grbSeccion.TabIndex = 19
        Me.grbSeccion.TabStop = False
        Me.grbSeccion.Text = "Propiedades sección"
        Me.grbSeccion.Visible = False
        '
        'lblSy2
        '
        Me.lblSy2.BackColor = System.Drawing.Color.White
        Me.lblSy2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSy2.ForeColor = System.Drawing.Color.Black
        Me.lblSy2.Location = New System.Drawing.Point(112, 186)
        Me.lblSy2.Name = "lblSy2"
        Me.lblSy2.Size = New System.Drawing.Size(31, 20)
        Me.lblSy2.TabIndex = 49
        Me.lblSy2.Text = "cm3"
        Me.lblSy2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSx2
        '
        Me.lblSx2.BackColor = System.Drawing.Color.White
        Me.lblSx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSx2.ForeColor = System.Drawing.Color.Black
        Me.lblSx2.Location = New System.Drawing.Point(112, 110)
        Me.lblSx2.Name = "lblSx2"
        Me.lblSx2.Size = New System.Drawing.Size(31, 20)
        Me.lblSx2.TabIndex = 46
        Me.lblSx2.Text = "cm3"
        Me.lblSx2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSx
        '
        Me.lblSx.BackColor = System.Drawing.Color.White
        Me.lblSx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSx.ForeColor = System.Drawing.Color.Black
        Me.lblSx.Location = New System.Drawing.Point(38, 110)
        Me.lblSx.Name = "lblSx"
        Me.lblSx.Size = New System.Drawing.Size(75, 20)
        Me.lblSx.TabIndex = 45
        Me.lblSx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSy
        '
        Me.lblSy.BackColor = System.Drawing.Color.White
        Me.lblSy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSy.ForeColor = System.Drawing.Color.Black
        Me.lblSy.Location = New System.Drawing.Point(38, 186)
        Me.lblSy.Name = "lblSy"
        Me.lblSy.Size = New System.Drawing.Size(75, 20)
        Me.lblSy.TabIndex = 48
        Me.lblSy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSy1
        '
        Me.lblSy1.BackColor = System.Drawing.Color.White
        Me.lblSy1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSy1.ForeColor = System.Drawing.Color.Black
        Me.lblSy1.Location = New System.Drawing.Point(6, 186)
        Me.lblSy1.Name = "lblSy1"
        Me.lblSy1.Size = New System.Drawing.Size(33, 20)
        Me.lblSy1.TabIndex = 47
        Me.lblSy1.Text = "Sy"
        Me.lblSy1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSx1
        '
        Me.lblSx1.BackColor = System.Drawing.Color.White
        Me.lblSx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSx1.ForeColor = System.Drawing.Color.Black
        Me.lblSx1.Location = New System.Drawing.Point(6, 110)
        Me.lblSx1.Name = "lblSx1"
        Me.lblSx1.Size = New System.Drawing.Size(33, 20)
        Me.lblSx1.TabIndex = 44
        Me.lblSx1.Text = "Sx"
        Me.lblSx1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJ2
        '
        Me.lblJ2.BackColor = System.Drawing.Color.White
        Me.lblJ2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJ2.ForeColor = System.Drawing.Color.Black
        Me.lblJ2.Location = New System.Drawing.Point(112, 243)
        Me.lblJ2.Name = "lblJ2"
        Me.lblJ2.Size = New System.Drawing.Size(31, 20)
        Me.lblJ2.TabIndex = 43
        Me.lblJ2.Text = "cm4"
        Me.lblJ2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJ
        '
        Me.lblJ.BackColor = System.Drawing.Color.White
        Me.lblJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJ.ForeColor = System.Drawing.Color.Black
        Me.lblJ.Location = New System.Drawing.Point(38, 243)
        Me.lblJ.Name = "lblJ"
        Me.lblJ.Size = New System.Drawing.Size(75, 20)
        Me.lblJ.TabIndex = 42
        Me.lblJ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblJ1
        '
        Me.lblJ1.BackColor = System.Drawing.Color.White
        Me.lblJ1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJ1.ForeColor = System.Drawing.Color.Black
        Me.lblJ1.Location = New System.Drawing.Point(6, 243)
        Me.lblJ1.Name = "lblJ1"
        Me.lblJ1.Size = New System.Drawing.Size(33, 20)
        Me.lblJ1.TabIndex = 41
        Me.lblJ1.Text = "J"
        Me.lblJ1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCa2
        '
        Me.lblCa2.BackColor = System.Drawing.Color.White
        Me.lblCa2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCa2.ForeColor = System.Drawing.Color.Black
        Me.lblCa2.Location = New System.Drawing.Point(112, 224)
        Me.lblCa2.Name = "lblCa2"
        Me.lblCa2.Size = New System.Drawing.Size(31, 20)
        Me.lblCa2.TabIndex = 40
        Me.lblCa2.Text = "cm6"
        Me.lblCa2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCa
        '
        Me.lblCa.BackColor = System.Drawing.Color.White
        Me.lblCa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCa.ForeColor = System.Drawing.Color.Black
        Me.lblCa.Location = New System.Drawing.Point(38, 224)
        Me.lblCa.Name = "lblCa"
        Me.lblCa.Size = New System.Drawing.Size(75, 20)
        Me.lblCa.TabIndex = 39
        Me.lblCa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCa1
        '
        Me.lblCa1.BackColor = System.Drawing.Color.White
        Me.lblCa1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCa1.ForeColor = System.Drawing.Color.Black
        Me.lblCa1.Location = New System.Drawing.Point(6, 224)
        Me.lblCa1.Name = "lblCa1"
        Me.lblCa1.Size = New System.Drawing.Size(33, 20)
        Me.lblCa1.TabIndex = 38
        Me.lblCa1.Text = "Ca"
        Me.lblCa1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblry2
        '
        Me.lblry2.BackColor = System.Drawing.Color.White
        Me.lblry2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblry2.ForeColor = System.Drawing.Color.Black
        Me.lblry2.Location = New System.Drawing.Point(112, 205)
        Me.lblry2.Name = "lblry2"
        Me.lblry2.Size = New System.Drawing.Size(31, 20)
        Me.lblry2.TabIndex = 37
        Me.lblry2.Text = "cm"
        Me.lblry2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblry
        '
        Me.lblry.BackColor = System.Drawing.Color.White
        Me.lblry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblry.ForeColor = System.Drawing.Color.Black
        Me.lblry.Location = New System.Drawing.Point(38, 205)
        Me.lblry.Name = "lblry"
        Me.lblry.Size = New System.Drawing.Size(75, 20)
        Me.lblry.TabIndex = 36
        Me.lblry.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblry1
        '
        Me.lblry1.BackColor = System.Drawing.Color.White
        Me.lblry1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblry1.ForeColor = System.Drawing.Color.Black
        Me.lblry1.Location = New System.Drawing.Point(6, 205)
        Me.lblry1.Name = "lblry1"
        Me.lblry1.Size = New System.Drawing.Size(33, 20)
        Me.lblry1.TabIndex = 35
        Me.lblry1.Text = "ry"
        Me.lblry1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZy2
        '
        Me.lblZy2.BackColor = System.Drawing.Color.White
        Me.lblZy2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZy2.ForeColor = System.Drawing.Color.Black
        Me.lblZy2.Location = New System.Drawing.Point(112, 167)
        Me.lblZy2.Name = "lblZy2"
        Me.lblZy2.Size = New System.Drawing.Size(31, 20)
        Me.lblZy2.TabIndex = 34
        Me.lblZy2.Text = "cm3"
        Me.lblZy2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZy
        '
        Me.lblZy.BackColor = System.Drawing.Color.White
        Me.lblZy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZy.ForeColor = System.Drawing.Color.Black
        Me.lblZy.Location = New System.Drawing.Point(38, 167)
        Me.lblZy.Name = "lblZy"
        Me.lblZy.Size = New System.Drawing.Size(75, 20)
        Me.lblZy.TabIndex = 33
        Me.lblZy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZy1
        '
        Me.lblZy1.BackColor = System.Drawing.Color.White
        Me.lblZy1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZy1.ForeColor = System.Drawing.Color.Black
        Me.lblZy1.Location = New System.Drawing.Point(6, 167)
        Me.lblZy1.Name = "lblZy1"
        Me.lblZy1.Size = New System.Drawing.Size(33, 20)
        Me.lblZy1.TabIndex = 32
        Me.lblZy1.Text = "Zy"
        Me.lblZy1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIy2
        '
        Me.lblIy2.BackColor = System.Drawing.Color.White
        Me.lblIy2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIy2.ForeColor = System.Drawing.Color.Black
        Me.lblIy2.Location = New System.Drawing.Point(112, 148)
        Me.lblIy2.Name = "lblIy2"
        Me.lblIy2.Size = New System.Drawing.Size(31, 20)
        Me.lblIy2.TabIndex = 31
        Me.lblIy2.Text = "cm4"
        Me.lblIy2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIy
        '
        Me.lblIy.BackColor = System.Drawing.Color.White
        Me.lblIy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIy.ForeColor = System.Drawing.Color.Black
        Me.lblIy.Location = New System.Drawing.Point(38, 148)
        Me.lblIy.Name = "lblIy"
        Me.lblIy.Size = New System.Drawing.Size(75, 20)
        Me.lblIy.TabIndex = 30
        Me.lblIy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblIy1
        '
        Me.lblIy1.BackColor = System.Drawing.Color.White
        Me.lblIy1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIy1.ForeColor = System.Drawing.Color.Black
        Me.lblIy1.Location = New System.Drawing.Point(6, 148)
        Me.lblIy1.Name = "lblIy1"
        Me.lblIy1.Size = New System.Drawing.Size(33, 20)
        Me.lblIy1.TabIndex = 29
        Me.lblIy1.Text = "Iy"
        Me.lblIy1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblrx2
        '
        Me.lblrx2.BackColor = System.Drawing.Color.White
        Me.lblrx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrx2.ForeColor = System.Drawing.Color.Black
        Me.lblrx2.Location = New System.Drawing.Point(112, 129)
        Me.lblrx2.Name = "lblrx2"
        Me.lblrx2.Size = New System.Drawing.Size(31, 20)
        Me.lblrx2.TabIndex = 28
        Me.lblrx2.Text = "cm"
        Me.lblrx2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblrx
        '
        Me.lblrx.BackColor = System.Drawing.Color.White
        Me.lblrx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrx.ForeColor = System.Drawing.Color.Black
        Me.lblrx.Location = New System.Drawing.Point(38, 129)
        Me.lblrx.Name = "lblrx"
        Me.lblrx.Size = New System.Drawing.Size(75, 20)
        Me.lblrx.TabIndex = 27
        Me.lblrx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblrx1
        '
        Me.lblrx1.BackColor = System.Drawing.Color.White
        Me.lblrx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrx1.ForeColor = System.Drawing.Color.Black
        Me.lblrx1.Location = New System.Drawing.Point(6, 129)
        Me.lblrx1.Name = "lblrx1"
        Me.lblrx1.Size = New System.Drawing.Size(33, 20)
        Me.lblrx1.TabIndex = 26
        Me.lblrx1.Text = "rx"
        Me.lblrx1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZx2
        '
        Me.lblZx2.BackColor = System.Drawing.Color.White
        Me.lblZx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZx2.ForeColor = System.Drawing.Color.Black
        Me.lblZx2.Location = New System.Drawing.Point(112, 91)
        Me.lblZx2.Name = "lblZx2"
        Me.lblZx2.Size = New System.Drawing.Size(31, 20)
        Me.lblZx2.TabIndex = 25
        Me.lblZx2.Text = "cm3"
        Me.lblZx2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZx
        '
        Me.lblZx.BackColor = System.Drawing.Color.White
        Me.lblZx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZx.ForeColor = System.Drawing.Color.Black
        Me.lblZx.Location = New System.Drawing.Point(38, 91)
        Me.lblZx.Name = "lblZx"
        Me.lblZx.Size = New System.Drawing.Size(75, 20)
        Me.lblZx.TabIndex = 24
        Me.lblZx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZx1
        '
        Me.lblZx1.BackColor = System.Drawing.Color.White
        Me.lblZx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZx1.ForeColor = System.Drawing.Color.Black
        Me.lblZx1.Location = New System.Drawing.Point(6, 91)
        Me.lblZx1.Name = "lblZx1"
        Me.lblZx1.Size = New System.Drawing.Size(33, 20)
        Me.lblZx1.TabIndex = 23
        Me.lblZx1.Text = "Zx"
        Me.lblZx1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIx2
        '
        Me.lblIx2.BackColor = System.Drawing.Color.White
        Me.lblIx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIx2.ForeColor = System.Drawing.Color.Black
        Me.lblIx2.Location = New System.Drawing.Point(112, 72)
        Me.lblIx2.Name = "lblIx2"
        Me.lblIx2.Size = New System.Drawing.Size(31, 20)
        Me.lblIx2.TabIndex = 22
        Me.lblIx2.Text = "cm4"
        Me.lblIx2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIx
        '
        Me.lblIx.BackColor = System.Drawing.Color.White
        Me.lblIx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIx.ForeColor = System.Drawing.Color.Black
        Me.lblIx.Location = New System.Drawing.Point(38, 72)
        Me.lblIx.Name = "lblIx"
        Me.lblIx.Size = New System.Drawing.Size(75, 20)
        Me.lblIx.TabIndex = 21
        Me.lblIx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblIx1
        '
        Me.lblIx1.BackColor = System.Drawing.Color.White
        Me.lblIx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIx1.ForeColor = System.Drawing.Color.Black
        Me.lblIx1.Location = New System.Drawing.Point(6, 72)
        Me.lblIx1.Name = "lblIx1"
        Me.lblIx1.Size = New System.Drawing.Size(33, 20)
        Me.lblIx1.TabIndex = 20
        Me.lblIx1.Text = "Ix"
        Me.lblIx1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblArea2
        '
        Me.lblArea2.BackColor = System.Drawing.Color.White
        Me.lblArea2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblArea2.ForeColor = System.Drawing.Color.Black
        Me.lblArea2.Location = New System.Drawing.Point(112, 54)
        Me.lblArea2.Name = "lblArea2"
        Me.lblArea2.Size = New System.Drawing.Size(31, 20)
        Me.lblArea2.TabIndex = 19
        Me.lblArea2.Text = "cm2"
        Me.lblArea2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblArea
        '
        Me.lblArea.BackColor = System.Drawing.Color.White
        Me.lblArea.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblArea.ForeColor = System.Drawing.Color.Black
        Me.lblArea.Location = New System.Drawing.Point(38, 54)
        Me.lblArea.Name = "lblArea"
        Me.lblArea.Size = New System.Drawing.Size(75, 20)
        Me.lblArea.TabIndex = 18
        Me.lblArea.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArea1
        '
        Me.lblArea1.BackColor = System.Drawing.Color.White
        Me.lblArea1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblArea1.ForeColor = System.Drawing.Color.Black
        Me.lblArea1.Location = New System.Drawing.Point(6, 54)
        Me.lblArea1.Name = "lblArea1"
        Me.lblArea1.Size = New System.Drawing.Size(33, 20)
        Me.lblArea1.TabIndex = 17
        Me.lblArea1.Text = "Area"
        Me.lblArea1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPeso2
        '
        Me.lblPeso2.BackColor = System.Drawing.Color.White
        Me.lblPeso2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeso2.ForeColor = System.Drawing.Color.Black
        Me.lblPeso2.Location = New System.Drawing.Point(112, 35)
        Me.lblPeso2.Name = "lblPeso2"
        Me.lblPeso2.Size = New System.Drawing.Size(31, 20)
        Me.lblPeso2.TabIndex = 16
        Me.lblPeso2.Text = "kg"
        Me.lblPeso2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPeso
        '
        Me.lblPeso.BackColor = System.Drawing.Color.White
        Me.lblPeso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeso.ForeColor = System.Drawing.Color.Black
        Me.lblPeso.Location = New System.Drawing.Point(38, 35)
        Me.lblPeso.Name = "lblPeso"
        Me.lblPeso.Size = New System.Drawing.Size(75, 20)
        Me.lblPeso.TabIndex = 15
        Me.lblPeso.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPeso1
        '
        Me.lblPeso1.BackColor = System.Drawing.Color.White
        Me.lblPeso1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeso1.ForeColor = System.Drawing.Color.Black
        Me.lblPeso1.Location = New System.Drawing.Point(6, 35)
        Me.lblPeso1.Name = "lblPeso1"
        Me.lblPeso1.Size = New System.Drawing.Size(33, 20)
        Me.lblPeso1.TabIndex = 14
        Me.lblPeso1.Text = "Peso"
        Me.lblPeso1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNombre
        '
        Me.lblNombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNombre.ForeColor = System.Drawing.Color.Black
        Me.lblNombre.Location = New System.Drawing.Point(6, 16)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(137, 20)
        Me.lblNombre.TabIndex = 13
        Me.lblNombre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFy
        '
        Me.lblFy.BackColor = System.Drawing.Color.White
        Me.lblFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFy.Location = New System.Drawing.Point(455, 244)
        Me.lblFy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFy.Name = "lblFy"
        Me.lblFy.Size = New System.Drawing.Size(176, 24)
        Me.lblFy.TabIndex = 20
        Me.lblFy.Text = "Fy = 3,515 kg/cm2   (345 MPa)"
        Me.lblFy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFu
        '
        Me.lblFu.BackColor = System.Drawing.Color.White
        Me.lblFu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFu.Location = New System.Drawing.Point(635, 244)
        Me.lblFu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFu.Name = "lblFu"
        Me.lblFu.Size = New System.Drawing.Size(180, 24)
        Me.lblFu.TabIndex = 21
        Me.lblFu.Text = "Fu = 4,570 kg/cm2   (450 MPa)"
        Me.lblFu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAcero
        '
        Me.lblAcero.BackColor = System.Drawing.Color.Maroon
        Me.lblAcero.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAcero.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAcero.ForeColor = System.Drawing.Color.White
        Me.lblAcero.Location = New System.Drawing.Point(295, 244)
        Me.lblAcero.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblAcero.Name = "lblAcero"
        Me.lblAcero.Size = New System.Drawing.Size(155, 24)
        Me.lblAcero.TabIndex = 22
        Me.lblAcero.Text = "Acero A-992  A-572 Gr 50"
        Me.lblAcero.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbxSeccion
        '
        Me.pbxSeccion.Image = CType(resources.GetObject("pbxSeccion.Image"), System.Drawing.Image)
        Me.pbxSeccion.Location = New System.Drawing.Point(11, 333)
        Me.pbxSeccion.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxSeccion.Name = "pbxSeccion"
        Me.pbxSeccion.Size = New System.Drawing.Size(156, 156)
        Me.pbxSeccion.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxSeccion.TabIndex = 23
        Me.pbxSeccion.TabStop = False
        '
        'lblb2
        '
        Me.lblb2.BackColor = System.Drawing.Color.White
        Me.lblb2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb2.ForeColor = System.Drawing.Color.Black
        Me.lblb2.Location = New System.Drawing.Point(86, 18)
        Me.lblb2.Name = "lblb2"
        Me.lblb2.Size = New System.Drawing.Size(31, 20)
        Me.lblb2.TabIndex = 55
        Me.lblb2.Text = "cm"
        Me.lblb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblb
        '
        Me.lblb.BackColor = System.Drawing.Color.White
        Me.lblb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb.ForeColor = System.Drawing.Color.Black
        Me.lblb.Location = New System.Drawing.Point(37, 18)
        Me.lblb.Name = "lblb"
        Me.lblb.Size = New System.Drawing.Size(50, 20)
        Me.lblb.TabIndex = 54
        Me.lblb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblb1
        '
        Me.lblb1.BackColor = System.Drawing.Color.White
        Me.lblb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb1.ForeColor = System.Drawing.Color.Black
        Me.lblb1.Location = New System.Drawing.Point(5, 18)
        Me.lblb1.Name = "lblb1"
        Me.lblb1.Size = New System.Drawing.Size(33, 20)
        Me.lblb1.TabIndex = 53
        Me.lblb1.Text = "bp"
        Me.lblb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltp2
        '
        Me.lbltp2.BackColor = System.Drawing.Color.White
        Me.lbltp2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp2.ForeColor = System.Drawing.Color.Black
        Me.lbltp2.Location = New System.Drawing.Point(86, 37)
        Me.lbltp2.Name = "lbltp2"
        Me.lbltp2.Size = New System.Drawing.Size(31, 20)
        Me.lbltp2.TabIndex = 58
        Me.lbltp2.Text = "cm"
        Me.lbltp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltp
        '
        Me.lbltp.BackColor = System.Drawing.Color.White
        Me.lbltp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp.ForeColor = System.Drawing.Color.Black
        Me.lbltp.Location = New System.Drawing.Point(37, 37)
        Me.lbltp.Name = "lbltp"
        Me.lbltp.Size = New System.Drawing.Size(50, 20)
        Me.lbltp.TabIndex = 57
        Me.lbltp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltp1
        '
        Me.lbltp1.BackColor = System.Drawing.Color.White
        Me.lbltp1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp1.ForeColor = System.Drawing.Color.Black
        Me.lbltp1.Location = New System.Drawing.Point(5, 37)
        Me.lbltp1.Name = "lbltp1"
        Me.lbltp1.Size = New System.Drawing.Size(33, 20)
        Me.lbltp1.TabIndex = 56
        Me.lbltp1.Text = "tp"
        Me.lbltp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblta2
        '
        Me.lblta2.BackColor = System.Drawing.Color.White
        Me.lblta2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblta2.ForeColor = System.Drawing.Color.Black
        Me.lblta2.Location = New System.Drawing.Point(86, 75)
        Me.lblta2.Name = "lblta2"
        Me.lblta2.Size = New System.Drawing.Size(31, 20)
        Me.lblta2.TabIndex = 64
        Me.lblta2.Text = "cm"
        Me.lblta2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblta
        '
        Me.lblta.BackColor = System.Drawing.Color.White
        Me.lblta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblta.ForeColor = System.Drawing.Color.Black
        Me.lblta.Location = New System.Drawing.Point(37, 75)
        Me.lblta.Name = "lblta"
        Me.lblta.Size = New System.Drawing.Size(50, 20)
        Me.lblta.TabIndex = 63
        Me.lblta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblta1
        '
        Me.lblta1.BackColor = System.Drawing.Color.White
        Me.lblta1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblta1.ForeColor = System.Drawing.Color.Black
        Me.lblta1.Location = New System.Drawing.Point(5, 75)
        Me.lblta1.Name = "lblta1"
        Me.lblta1.Size = New System.Drawing.Size(33, 20)
        Me.lblta1.TabIndex = 62
        Me.lblta1.Text = "ta"
        Me.lblta1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbld2
        '
        Me.lbld2.BackColor = System.Drawing.Color.White
        Me.lbld2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbld2.ForeColor = System.Drawing.Color.Black
        Me.lbld2.Location = New System.Drawing.Point(86, 56)
        Me.lbld2.Name = "lbld2"
        Me.lbld2.Size = New System.Drawing.Size(31, 20)
        Me.lbld2.TabIndex = 61
        Me.lbld2.Text = "cm"
        Me.lbld2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbld
        '
        Me.lbld.BackColor = System.Drawing.Color.White
        Me.lbld.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbld.ForeColor = System.Drawing.Color.Black
        Me.lbld.Location = New System.Drawing.Point(37, 56)
        Me.lbld.Name = "lbld"
        Me.lbld.Size = New System.Drawing.Size(50, 20)
        Me.lbld.TabIndex = 60
        Me.lbld.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbld1
        '
        Me.lbld1.BackColor = System.Drawing.Color.White
        Me.lbld1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbld1.ForeColor = System.Drawing.Color.Black
        Me.lbld1.Location = New System.Drawing.Point(5, 56)
        Me.lbld1.Name = "lbld1"
        Me.lbld1.Size = New System.Drawing.Size(33, 20)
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
        Me.grbMedidas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbMedidas.ForeColor = System.Drawing.Color.White
        Me.grbMedidas.Location = New System.Drawing.Point(9, 521)
        Me.grbMedidas.Margin = New System.Windows.Forms.Padding(2)
        Me.grbMedidas.Name = "grbMedidas"
        Me.grbMedidas.Padding = New System.Windows.Forms.Padding(2)
        Me.grbMedidas.Size = New System.Drawing.Size(122, 101)
        Me.grbMedidas.TabIndex = 65
        Me.grbMedidas.TabStop = False
        Me.grbMedidas.Text = "Dimensiones"
        Me.grbMedidas.Visible = False
        '
        'pbxEjemplo
        '
        Me.pbxEjemplo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxEjemplo.Image = CType(resources.GetObject("pbxEjemplo.Image"), System.Drawing.Image)
        Me.pbxEjemplo.Location = New System.Drawing.Point(651, 287)
        Me.pbxEjemplo.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxEjemplo.Name = "pbxEjemplo"
        Me.pbxEjemplo.Size = New System.Drawing.Size(426, 316)
        Me.pbxEjemplo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxEjemplo.TabIndex = 69
        Me.pbxEjemplo.TabStop = False
        Me.pbxEjemplo.Visible = False
        '
        'lblcmPRFluenciaInt
        '
        Me.lblcmPRFluenciaInt.BackColor = System.Drawing.Color.White
        Me.lblcmPRFluenciaInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPRFluenciaInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmPRFluenciaInt.Location = New System.Drawing.Point(260, 612)
        Me.lblcmPRFluenciaInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmPRFluenciaInt.Name = "lblcmPRFluenciaInt"
        Me.lblcmPRFluenciaInt.Size = New System.Drawing.Size(37, 21)
        Me.lblcmPRFluenciaInt.TabIndex = 82
        Me.lblcmPRFluenciaInt.Text = "kN"
        Me.lblcmPRFluenciaInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmPRFluenciaInt.Visible = False
        '
        'lblPrFluenciaInt
        '
        Me.lblPrFluenciaInt.BackColor = System.Drawing.Color.White
        Me.lblPrFluenciaInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrFluenciaInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrFluenciaInt.Location = New System.Drawing.Point(188, 612)
        Me.lblPrFluenciaInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPrFluenciaInt.Name = "lblPrFluenciaInt"
        Me.lblPrFluenciaInt.Size = New System.Drawing.Size(70, 21)
        Me.lblPrFluenciaInt.TabIndex = 81
        Me.lblPrFluenciaInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPrFluenciaInt.Visible = False
        '
        'lblcmPRFluencia
        '
        Me.lblcmPRFluencia.BackColor = System.Drawing.Color.White
        Me.lblcmPRFluencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPRFluencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmPRFluencia.Location = New System.Drawing.Point(260, 589)
        Me.lblcmPRFluencia.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmPRFluencia.Name = "lblcmPRFluencia"
        Me.lblcmPRFluencia.Size = New System.Drawing.Size(37, 21)
        Me.lblcmPRFluencia.TabIndex = 80
        Me.lblcmPRFluencia.Text = "Ton"
        Me.lblcmPRFluencia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmPRFluencia.Visible = False
        '
        'lblPrFluencia
        '
        Me.lblPrFluencia.BackColor = System.Drawing.Color.White
        Me.lblPrFluencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrFluencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrFluencia.Location = New System.Drawing.Point(188, 589)
        Me.lblPrFluencia.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPrFluencia.Name = "lblPrFluencia"
        Me.lblPrFluencia.Size = New System.Drawing.Size(70, 21)
        Me.lblPrFluencia.TabIndex = 79
        Me.lblPrFluencia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPrFluencia.Visible = False
        '
        'lblRFluencia
        '
        Me.lblRFluencia.BackColor = System.Drawing.Color.White
        Me.lblRFluencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRFluencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRFluencia.Location = New System.Drawing.Point(138, 600)
        Me.lblRFluencia.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblRFluencia.Name = "lblRFluencia"
        Me.lblRFluencia.Size = New System.Drawing.Size(49, 21)
        Me.lblRFluencia.TabIndex = 78
        Me.lblRFluencia.Text = "PrFlu ="
        Me.lblRFluencia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRFluencia.Visible = False
        '
        'IRTableAdapter
        '
        Me.IRTableAdapter.ClearBeforeFill = True
        '
        'lblLetreroInicial
        '
        Me.lblLetreroInicial.BackColor = System.Drawing.Color.Green
        Me.lblLetreroInicial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroInicial.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroInicial.ForeColor = System.Drawing.Color.White
        Me.lblLetreroInicial.Location = New System.Drawing.Point(195, 290)
        Me.lblLetreroInicial.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroInicial.Name = "lblLetreroInicial"
        Me.lblLetreroInicial.Size = New System.Drawing.Size(246, 31)
        Me.lblLetreroInicial.TabIndex = 83
        Me.lblLetreroInicial.Text = "Anota los datos de la conexión"
        Me.lblLetreroInicial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroInicial.Visible = False
        '
        'lblcmDt
        '
        Me.lblcmDt.BackColor = System.Drawing.Color.White
        Me.lblcmDt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmDt.Location = New System.Drawing.Point(265, 356)
        Me.lblcmDt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmDt.Name = "lblcmDt"
        Me.lblcmDt.Size = New System.Drawing.Size(29, 21)
        Me.lblcmDt.TabIndex = 249
        Me.lblcmDt.Text = "cm"
        Me.lblcmDt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmDt.Visible = False
        '
        'txtDt
        '
        Me.txtDt.BackColor = System.Drawing.Color.White
        Me.txtDt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDt.Location = New System.Drawing.Point(229, 356)
        Me.txtDt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDt.Name = "txtDt"
        Me.txtDt.Size = New System.Drawing.Size(35, 21)
        Me.txtDt.TabIndex = 1
        Me.txtDt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDt.Visible = False
        '
        'lblDt
        '
        Me.lblDt.BackColor = System.Drawing.Color.White
        Me.lblDt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDt.Location = New System.Drawing.Point(193, 356)
        Me.lblDt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblDt.Name = "lblDt"
        Me.lblDt.Size = New System.Drawing.Size(35, 21)
        Me.lblDt.TabIndex = 248
        Me.lblDt.Text = "Dt ="
        Me.lblDt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDt.Visible = False
        '
        'lblDiametro
        '
        Me.lblDiametro.BackColor = System.Drawing.Color.Maroon
        Me.lblDiametro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDiametro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiametro.ForeColor = System.Drawing.Color.White
        Me.lblDiametro.Location = New System.Drawing.Point(194, 332)
        Me.lblDiametro.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblDiametro.Name = "lblDiametro"
        Me.lblDiametro.Size = New System.Drawing.Size(101, 21)
        Me.lblDiametro.TabIndex = 250
        Me.lblDiametro.Text = "Diámetro tornillo"
        Me.lblDiametro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDiametro.Visible = False
        '
        'lblLongitud
        '
        Me.lblLongitud.BackColor = System.Drawing.Color.Maroon
        Me.lblLongitud.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLongitud.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLongitud.ForeColor = System.Drawing.Color.White
        Me.lblLongitud.Location = New System.Drawing.Point(489, 388)
        Me.lblLongitud.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLongitud.Name = "lblLongitud"
        Me.lblLongitud.Size = New System.Drawing.Size(120, 50)
        Me.lblLongitud.TabIndex = 254
        Me.lblLongitud.Text = "Longitud entre tornillos extremos"
        Me.lblLongitud.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLongitud.Visible = False
        '
        'lblcmL
        '
        Me.lblcmL.BackColor = System.Drawing.Color.White
        Me.lblcmL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmL.Location = New System.Drawing.Point(579, 447)
        Me.lblcmL.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmL.Name = "lblcmL"
        Me.lblcmL.Size = New System.Drawing.Size(29, 21)
        Me.lblcmL.TabIndex = 253
        Me.lblcmL.Text = "cm"
        Me.lblcmL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmL.Visible = False
        '
        'txtL
        '
        Me.txtL.BackColor = System.Drawing.Color.White
        Me.txtL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtL.Location = New System.Drawing.Point(535, 447)
        Me.txtL.Margin = New System.Windows.Forms.Padding(2)
        Me.txtL.Name = "txtL"
        Me.txtL.Size = New System.Drawing.Size(42, 21)
        Me.txtL.TabIndex = 5
        Me.txtL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtL.Visible = False
        '
        'lblL
        '
        Me.lblL.BackColor = System.Drawing.Color.White
        Me.lblL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL.Location = New System.Drawing.Point(498, 447)
        Me.lblL.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblL.Name = "lblL"
        Me.lblL.Size = New System.Drawing.Size(35, 21)
        Me.lblL.TabIndex = 252
        Me.lblL.Text = "L ="
        Me.lblL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblL.Visible = False
        '
        'lblNumVerticalAlma
        '
        Me.lblNumVerticalAlma.BackColor = System.Drawing.Color.Maroon
        Me.lblNumVerticalAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNumVerticalAlma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumVerticalAlma.ForeColor = System.Drawing.Color.White
        Me.lblNumVerticalAlma.Location = New System.Drawing.Point(179, 389)
        Me.lblNumVerticalAlma.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblNumVerticalAlma.Name = "lblNumVerticalAlma"
        Me.lblNumVerticalAlma.Size = New System.Drawing.Size(134, 50)
        Me.lblNumVerticalAlma.TabIndex = 258
        Me.lblNumVerticalAlma.Text = "Número de tonillos en el alma en la línea vertical de falla"
        Me.lblNumVerticalAlma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNumVerticalAlma.Visible = False
        '
        'lblcmna
        '
        Me.lblcmna.BackColor = System.Drawing.Color.White
        Me.lblcmna.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmna.Location = New System.Drawing.Point(273, 451)
        Me.lblcmna.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmna.Name = "lblcmna"
        Me.lblcmna.Size = New System.Drawing.Size(29, 21)
        Me.lblcmna.TabIndex = 257
        Me.lblcmna.Text = "cm"
        Me.lblcmna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmna.Visible = False
        '
        'txtna
        '
        Me.txtna.BackColor = System.Drawing.Color.White
        Me.txtna.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtna.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtna.Location = New System.Drawing.Point(229, 451)
        Me.txtna.Margin = New System.Windows.Forms.Padding(2)
        Me.txtna.Name = "txtna"
        Me.txtna.Size = New System.Drawing.Size(42, 21)
        Me.txtna.TabIndex = 3
        Me.txtna.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtna.Visible = False
        '
        'lblna
        '
        Me.lblna.BackColor = System.Drawing.Color.White
        Me.lblna.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblna.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblna.Location = New System.Drawing.Point(192, 450)
        Me.lblna.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblna.Name = "lblna"
        Me.lblna.Size = New System.Drawing.Size(35, 21)
        Me.lblna.TabIndex = 256
        Me.lblna.Text = "na ="
        Me.lblna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblna.Visible = False
        '
        'lblNumLineas
        '
        Me.lblNumLineas.BackColor = System.Drawing.Color.Maroon
        Me.lblNumLineas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNumLineas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumLineas.ForeColor = System.Drawing.Color.White
        Me.lblNumLineas.Location = New System.Drawing.Point(336, 388)
        Me.lblNumLineas.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblNumLineas.Name = "lblNumLineas"
        Me.lblNumLineas.Size = New System.Drawing.Size(109, 50)
        Me.lblNumLineas.TabIndex = 259
        Me.lblNumLineas.Text = "Número de líneas verticales de falla"
        Me.lblNumLineas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNumLineas.Visible = False
        '
        'lblcmnh
        '
        Me.lblcmnh.BackColor = System.Drawing.Color.White
        Me.lblcmnh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmnh.Location = New System.Drawing.Point(416, 447)
        Me.lblcmnh.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmnh.Name = "lblcmnh"
        Me.lblcmnh.Size = New System.Drawing.Size(29, 21)
        Me.lblcmnh.TabIndex = 262
        Me.lblcmnh.Text = "cm"
        Me.lblcmnh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmnh.Visible = False
        '
        'txtnh
        '
        Me.txtnh.BackColor = System.Drawing.Color.White
        Me.txtnh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtnh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnh.Location = New System.Drawing.Point(372, 447)
        Me.txtnh.Margin = New System.Windows.Forms.Padding(2)
        Me.txtnh.Name = "txtnh"
        Me.txtnh.Size = New System.Drawing.Size(42, 21)
        Me.txtnh.TabIndex = 4
        Me.txtnh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtnh.Visible = False
        '
        'lblnh
        '
        Me.lblnh.BackColor = System.Drawing.Color.White
        Me.lblnh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblnh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnh.Location = New System.Drawing.Point(335, 447)
        Me.lblnh.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblnh.Name = "lblnh"
        Me.lblnh.Size = New System.Drawing.Size(35, 21)
        Me.lblnh.TabIndex = 261
        Me.lblnh.Text = "nh ="
        Me.lblnh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblnh.Visible = False
        '
        'lblGramil
        '
        Me.lblGramil.BackColor = System.Drawing.Color.Maroon
        Me.lblGramil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGramil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGramil.ForeColor = System.Drawing.Color.White
        Me.lblGramil.Location = New System.Drawing.Point(339, 333)
        Me.lblGramil.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGramil.Name = "lblGramil"
        Me.lblGramil.Size = New System.Drawing.Size(101, 21)
        Me.lblGramil.TabIndex = 266
        Me.lblGramil.Text = "Gramil"
        Me.lblGramil.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblGramil.Visible = False
        '
        'lblcmg1
        '
        Me.lblcmg1.BackColor = System.Drawing.Color.White
        Me.lblcmg1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmg1.Location = New System.Drawing.Point(410, 357)
        Me.lblcmg1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmg1.Name = "lblcmg1"
        Me.lblcmg1.Size = New System.Drawing.Size(29, 21)
        Me.lblcmg1.TabIndex = 265
        Me.lblcmg1.Text = "cm"
        Me.lblcmg1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmg1.Visible = False
        '
        'txtg1
        '
        Me.txtg1.BackColor = System.Drawing.Color.White
        Me.txtg1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtg1.Location = New System.Drawing.Point(374, 357)
        Me.txtg1.Margin = New System.Windows.Forms.Padding(2)
        Me.txtg1.Name = "txtg1"
        Me.txtg1.Size = New System.Drawing.Size(35, 21)
        Me.txtg1.TabIndex = 2
        Me.txtg1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtg1.Visible = False
        '
        'lblg1
        '
        Me.lblg1.BackColor = System.Drawing.Color.White
        Me.lblg1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.765218!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblg1.Location = New System.Drawing.Point(338, 357)
        Me.lblg1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblg1.Name = "lblg1"
        Me.lblg1.Size = New System.Drawing.Size(35, 21)
        Me.lblg1.TabIndex = 264
        Me.lblg1.Text = "g1 ="
        Me.lblg1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblg1.Visible = False
        '
        'btnGuardaDatos
        '
        Me.btnGuardaDatos.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnGuardaDatos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGuardaDatos.ForeColor = System.Drawing.Color.White
        Me.btnGuardaDatos.Location = New System.Drawing.Point(193, 480)
        Me.btnGuardaDatos.Name = "btnGuardaDatos"
        Me.btnGuardaDatos.Size = New System.Drawing.Size(110, 45)
        Me.btnGuardaDatos.TabIndex = 274
        Me.btnGuardaDatos.Text = "Guarda Datos"
        Me.btnGuardaDatos.UseVisualStyleBackColor = False
        Me.btnGuardaDatos.Visible = False
        '
        'lblResistenciaFluencia
        '
        Me.lblResistenciaFluencia.BackColor = System.Drawing.Color.Maroon
        Me.lblResistenciaFluencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblResistenciaFluencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResistenciaFluencia.ForeColor = System.Drawing.Color.White
        Me.lblResistenciaFluencia.Location = New System.Drawing.Point(140, 539)
        Me.lblResistenciaFluencia.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblResistenciaFluencia.Name = "lblResistenciaFluencia"
        Me.lblResistenciaFluencia.Size = New System.Drawing.Size(157, 41)
        Me.lblResistenciaFluencia.TabIndex = 275
        Me.lblResistenciaFluencia.Text = "Resistencia a la Fluencia en el área total"
        Me.lblResistenciaFluencia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResistenciaFluencia.Visible = False
        '
        'lblResistenciaFractura
        '
        Me.lblResistenciaFractura.BackColor = System.Drawing.Color.Maroon
        Me.lblResistenciaFractura.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblResistenciaFractura.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResistenciaFractura.ForeColor = System.Drawing.Color.White
        Me.lblResistenciaFractura.Location = New System.Drawing.Point(305, 539)
        Me.lblResistenciaFractura.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblResistenciaFractura.Name = "lblResistenciaFractura"
        Me.lblResistenciaFractura.Size = New System.Drawing.Size(166, 41)
        Me.lblResistenciaFractura.TabIndex = 276
        Me.lblResistenciaFractura.Text = "Resistencia a la Fractura en el área neta"
        Me.lblResistenciaFractura.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResistenciaFractura.Visible = False
        '
        'lblcmPrFracInt
        '
        Me.lblcmPrFracInt.BackColor = System.Drawing.Color.White
        Me.lblcmPrFracInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPrFracInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmPrFracInt.Location = New System.Drawing.Point(434, 612)
        Me.lblcmPrFracInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmPrFracInt.Name = "lblcmPrFracInt"
        Me.lblcmPrFracInt.Size = New System.Drawing.Size(37, 21)
        Me.lblcmPrFracInt.TabIndex = 281
        Me.lblcmPrFracInt.Text = "kN"
        Me.lblcmPrFracInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmPrFracInt.Visible = False
        '
        'lblPrFracInt
        '
        Me.lblPrFracInt.BackColor = System.Drawing.Color.White
        Me.lblPrFracInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrFracInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrFracInt.Location = New System.Drawing.Point(362, 612)
        Me.lblPrFracInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPrFracInt.Name = "lblPrFracInt"
        Me.lblPrFracInt.Size = New System.Drawing.Size(70, 21)
        Me.lblPrFracInt.TabIndex = 280
        Me.lblPrFracInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPrFracInt.Visible = False
        '
        'lblcmPrFrac
        '
        Me.lblcmPrFrac.BackColor = System.Drawing.Color.White
        Me.lblcmPrFrac.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPrFrac.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmPrFrac.Location = New System.Drawing.Point(434, 589)
        Me.lblcmPrFrac.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmPrFrac.Name = "lblcmPrFrac"
        Me.lblcmPrFrac.Size = New System.Drawing.Size(37, 21)
        Me.lblcmPrFrac.TabIndex = 279
        Me.lblcmPrFrac.Text = "Ton"
        Me.lblcmPrFrac.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmPrFrac.Visible = False
        '
        'lblPrFrac
        '
        Me.lblPrFrac.BackColor = System.Drawing.Color.White
        Me.lblPrFrac.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrFrac.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrFrac.Location = New System.Drawing.Point(362, 589)
        Me.lblPrFrac.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPrFrac.Name = "lblPrFrac"
        Me.lblPrFrac.Size = New System.Drawing.Size(70, 21)
        Me.lblPrFrac.TabIndex = 278
        Me.lblPrFrac.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPrFrac.Visible = False
        '
        'lblRFractura
        '
        Me.lblRFractura.BackColor = System.Drawing.Color.White
        Me.lblRFractura.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRFractura.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRFractura.Location = New System.Drawing.Point(305, 601)
        Me.lblRFractura.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblRFractura.Name = "lblRFractura"
        Me.lblRFractura.Size = New System.Drawing.Size(55, 21)
        Me.lblRFractura.TabIndex = 277
        Me.lblRFractura.Text = "PrFrac ="
        Me.lblRFractura.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRFractura.Visible = False
        '
        'lblResistenciaMaxima
        '
        Me.lblResistenciaMaxima.BackColor = System.Drawing.Color.Maroon
        Me.lblResistenciaMaxima.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblResistenciaMaxima.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResistenciaMaxima.ForeColor = System.Drawing.Color.White
        Me.lblResistenciaMaxima.Location = New System.Drawing.Point(480, 538)
        Me.lblResistenciaMaxima.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblResistenciaMaxima.Name = "lblResistenciaMaxima"
        Me.lblResistenciaMaxima.Size = New System.Drawing.Size(166, 41)
        Me.lblResistenciaMaxima.TabIndex = 282
        Me.lblResistenciaMaxima.Text = "Resistencia máxima"
        Me.lblResistenciaMaxima.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResistenciaMaxima.Visible = False
        '
        'lblcmPrMaxInt
        '
        Me.lblcmPrMaxInt.BackColor = System.Drawing.Color.White
        Me.lblcmPrMaxInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPrMaxInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmPrMaxInt.Location = New System.Drawing.Point(609, 612)
        Me.lblcmPrMaxInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmPrMaxInt.Name = "lblcmPrMaxInt"
        Me.lblcmPrMaxInt.Size = New System.Drawing.Size(37, 21)
        Me.lblcmPrMaxInt.TabIndex = 287
        Me.lblcmPrMaxInt.Text = "kN"
        Me.lblcmPrMaxInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmPrMaxInt.Visible = False
        '
        'lblPrMaxInt
        '
        Me.lblPrMaxInt.BackColor = System.Drawing.Color.White
        Me.lblPrMaxInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrMaxInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrMaxInt.Location = New System.Drawing.Point(537, 612)
        Me.lblPrMaxInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPrMaxInt.Name = "lblPrMaxInt"
        Me.lblPrMaxInt.Size = New System.Drawing.Size(70, 21)
        Me.lblPrMaxInt.TabIndex = 286
        Me.lblPrMaxInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPrMaxInt.Visible = False
        '
        'lblcmPrMax
        '
        Me.lblcmPrMax.BackColor = System.Drawing.Color.White
        Me.lblcmPrMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmPrMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmPrMax.Location = New System.Drawing.Point(609, 589)
        Me.lblcmPrMax.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmPrMax.Name = "lblcmPrMax"
        Me.lblcmPrMax.Size = New System.Drawing.Size(37, 21)
        Me.lblcmPrMax.TabIndex = 285
        Me.lblcmPrMax.Text = "Ton"
        Me.lblcmPrMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmPrMax.Visible = False
        '
        'lblPrMax
        '
        Me.lblPrMax.BackColor = System.Drawing.Color.White
        Me.lblPrMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrMax.Location = New System.Drawing.Point(537, 589)
        Me.lblPrMax.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPrMax.Name = "lblPrMax"
        Me.lblPrMax.Size = New System.Drawing.Size(70, 21)
        Me.lblPrMax.TabIndex = 284
        Me.lblPrMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPrMax.Visible = False
        '
        'lblRmax
        '
        Me.lblRmax.BackColor = System.Drawing.Color.White
        Me.lblRmax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRmax.Location = New System.Drawing.Point(480, 600)
        Me.lblRmax.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblRmax.Name = "lblRmax"
        Me.lblRmax.Size = New System.Drawing.Size(56, 21)
        Me.lblRmax.TabIndex = 283
        Me.lblRmax.Text = "PrMax ="
        Me.lblRmax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRmax.Visible = False
        '
        'btnAISC
        '
        Me.btnAISC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAISC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAISC.ForeColor = System.Drawing.Color.White
        Me.btnAISC.Location = New System.Drawing.Point(562, 336)
        Me.btnAISC.Name = "btnAISC"
        Me.btnAISC.Size = New System.Drawing.Size(69, 41)
        Me.btnAISC.TabIndex = 290
        Me.btnAISC.Text = "AISC 2016"
        Me.btnAISC.UseVisualStyleBackColor = False
        '
        'btnRCDF
        '
        Me.btnRCDF.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnRCDF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRCDF.ForeColor = System.Drawing.Color.White
        Me.btnRCDF.Location = New System.Drawing.Point(470, 336)
        Me.btnRCDF.Name = "btnRCDF"
        Me.btnRCDF.Size = New System.Drawing.Size(69, 41)
        Me.btnRCDF.TabIndex = 289
        Me.btnRCDF.Text = "NTC 2017"
        Me.btnRCDF.UseVisualStyleBackColor = False
        '
        'lblEscogeEspecificaciones
        '
        Me.lblEscogeEspecificaciones.BackColor = System.Drawing.Color.Green
        Me.lblEscogeEspecificaciones.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEscogeEspecificaciones.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEscogeEspecificaciones.ForeColor = System.Drawing.Color.White
        Me.lblEscogeEspecificaciones.Location = New System.Drawing.Point(458, 285)
        Me.lblEscogeEspecificaciones.Name = "lblEscogeEspecificaciones"
        Me.lblEscogeEspecificaciones.Size = New System.Drawing.Size(180, 41)
        Me.lblEscogeEspecificaciones.TabIndex = 288
        Me.lblEscogeEspecificaciones.Text = "Escoge la Especificación con la que quieres trabajar"
        Me.lblEscogeEspecificaciones.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbxIRAlma
        '
        Me.pbxIRAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxIRAlma.Image = CType(resources.GetObject("pbxIRAlma.Image"), System.Drawing.Image)
        Me.pbxIRAlma.Location = New System.Drawing.Point(13, 633)
        Me.pbxIRAlma.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxIRAlma.Name = "pbxIRAlma"
        Me.pbxIRAlma.Size = New System.Drawing.Size(10, 10)
        Me.pbxIRAlma.TabIndex = 291
        Me.pbxIRAlma.TabStop = False
        Me.pbxIRAlma.Visible = False
        '
        'pbxIRPatin
        '
        Me.pbxIRPatin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxIRPatin.Image = CType(resources.GetObject("pbxIRPatin.Image"), System.Drawing.Image)
        Me.pbxIRPatin.Location = New System.Drawing.Point(37, 633)
        Me.pbxIRPatin.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxIRPatin.Name = "pbxIRPatin"
        Me.pbxIRPatin.Size = New System.Drawing.Size(10, 10)
        Me.pbxIRPatin.TabIndex = 292
        Me.pbxIRPatin.TabStop = False
        Me.pbxIRPatin.Visible = False
        '
        'pbxIRTodo
        '
        Me.pbxIRTodo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxIRTodo.Image = CType(resources.GetObject("pbxIRTodo.Image"), System.Drawing.Image)
        Me.pbxIRTodo.Location = New System.Drawing.Point(61, 633)
        Me.pbxIRTodo.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxIRTodo.Name = "pbxIRTodo"
        Me.pbxIRTodo.Size = New System.Drawing.Size(10, 10)
        Me.pbxIRTodo.TabIndex = 293
        Me.pbxIRTodo.TabStop = False
        Me.pbxIRTodo.Visible = False
        '
        'pbxIRSoldada
        '
        Me.pbxIRSoldada.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxIRSoldada.Image = CType(resources.GetObject("pbxIRSoldada.Image"), System.Drawing.Image)
        Me.pbxIRSoldada.Location = New System.Drawing.Point(86, 633)
        Me.pbxIRSoldada.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxIRSoldada.Name = "pbxIRSoldada"
        Me.pbxIRSoldada.Size = New System.Drawing.Size(10, 10)
        Me.pbxIRSoldada.TabIndex = 294
        Me.pbxIRSoldada.TabStop = False
        Me.pbxIRSoldada.Visible = False
        '
        'lblEscogePerfil
        '
        Me.lblEscogePerfil.BackColor = System.Drawing.Color.Green
        Me.lblEscogePerfil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEscogePerfil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEscogePerfil.ForeColor = System.Drawing.Color.White
        Me.lblEscogePerfil.Location = New System.Drawing.Point(332, 480)
        Me.lblEscogePerfil.Name = "lblEscogePerfil"
        Me.lblEscogePerfil.Size = New System.Drawing.Size(110, 45)
        Me.lblEscogePerfil.TabIndex = 312
        Me.lblEscogePerfil.Text = "Escoge un perfil de la tabla"
        Me.lblEscogePerfil.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEscogePerfil.Visible = False
        '
        'frmDatosIRTension
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1084, 650)
        Me.Controls.Add(Me.lblEscogePerfil)
        Me.Controls.Add(Me.pbxIRSoldada)
        Me.Controls.Add(Me.pbxIRTodo)
        Me.Controls.Add(Me.pbxIRPatin)
        Me.Controls.Add(Me.pbxIRAlma)
        Me.Controls.Add(Me.btnAISC)
        Me.Controls.Add(Me.btnRCDF)
        Me.Controls.Add(Me.lblEscogeEspecificaciones)
        Me.Controls.Add(Me.lblcmPrMaxInt)
        Me.Controls.Add(Me.lblPrMaxInt)
        Me.Controls.Add(Me.lblcmPrMax)
        Me.Controls.Add(Me.lblPrMax)
        Me.Controls.Add(Me.lblRmax)
        Me.Controls.Add(Me.lblResistenciaMaxima)
        Me.Controls.Add(Me.lblcmPrFracInt)
        Me.Controls.Add(Me.lblPrFracInt)
        Me.Controls.Add(Me.lblcmPrFrac)
        Me.Controls.Add(Me.lblPrFrac)
        Me.Controls.Add(Me.lblRFractura)
        Me.Controls.Add(Me.lblResistenciaFractura)
        Me.Controls.Add(Me.lblResistenciaFluencia)
        Me.Controls.Add(Me.btnGuardaDatos)
        Me.Controls.Add(Me.lblGramil)
        Me.Controls.Add(Me.lblcmg1)
        Me.Controls.Add(Me.txtg1)
        Me.Controls.Add(Me.lblg1)
        Me.Controls.Add(Me.lblcmnh)
        Me.Controls.Add(Me.txtnh)
        Me.Controls.Add(Me.lblnh)
        Me.Controls.Add(Me.lblNumLineas)
        Me.Controls.Add(Me.lblNumVerticalAlma)
        Me.Controls.Add(Me.lblcmna)
        Me.Controls.Add(Me.txtna)
        Me.Controls.Add(Me.lblna)
        Me.Controls.Add(Me.lblLongitud)
        Me.Controls.Add(Me.lblcmL)
        Me.Controls.Add(Me.txtL)
        Me.Controls.Add(Me.lblL)
        Me.Controls.Add(Me.lblDiametro)
        Me.Controls.Add(Me.lblcmDt)
        Me.Controls.Add(Me.txtDt)
        Me.Controls.Add(Me.lblDt)
        Me.Controls.Add(Me.lblLetreroInicial)
        Me.Controls.Add(Me.lblcmPRFluenciaInt)
        Me.Controls.Add(Me.lblPrFluenciaInt)
        Me.Controls.Add(Me.lblcmPRFluencia)
        Me.Controls.Add(Me.lblPrFluencia)
        Me.Controls.Add(Me.lblRFluencia)
        Me.Controls.Add(Me.pbxEjemplo)
        Me.Controls.Add(Me.grbMedidas)
        Me.Controls.Add(Me.pbxSeccion)
        Me.Controls.Add(Me.lblAcero)
        Me.Controls.Add(Me.lblFu)
        Me.Controls.Add(Me.lblFy)
        Me.Controls.Add(Me.grbSeccion)
        Me.Controls.Add(Me.btnResistenciaTension)
        Me.Controls.Add(Me.gridTabla)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmDatosIRTension"
        Me.Text = "frmDatosSeccion"
        CType(Me.gridTabla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IRDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbSeccion.ResumeLayout(False)
        CType(Me.pbxSeccion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbMedidas.ResumeLayout(False)
        CType(Me.pbxEjemplo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxIRAlma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxIRPatin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxIRTodo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxIRSoldada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

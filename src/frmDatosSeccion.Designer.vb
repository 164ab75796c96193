Partial Class frmDatosSeccion
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDatosSeccion))
        Me.gridTabla = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NombreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AreaCm2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TwCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BfCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TfCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B2tfDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HtwDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PesoKgmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.IRDataSet3 = New IRDataSet3()
        Me.lblLetrero = New System.Windows.Forms.Label()
        Me.btnCalculaResistencia = New System.Windows.Forms.Button()
        Me.grbSeccion = New System.Windows.Forms.GroupBox()
        Me.lblLamdaA2 = New System.Windows.Forms.Label()
        Me.lblLamdaA1 = New System.Windows.Forms.Label()
        Me.lblLamdaP2 = New System.Windows.Forms.Label()
        Me.lblLamdaP1 = New System.Windows.Forms.Label()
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
        Me.lblh2 = New System.Windows.Forms.Label()
        Me.lblh = New System.Windows.Forms.Label()
        Me.lblh1 = New System.Windows.Forms.Label()
        Me.pbxEjemplo = New System.Windows.Forms.PictureBox()
        Me.gbxFx = New System.Windows.Forms.GroupBox()
        Me.lblKLz = New System.Windows.Forms.Label()
        Me.lblKly = New System.Windows.Forms.Label()
        Me.txtKLz = New System.Windows.Forms.TextBox()
        Me.lblKLx = New System.Windows.Forms.Label()
        Me.txtKly = New System.Windows.Forms.TextBox()
        Me.txtKLx = New System.Windows.Forms.TextBox()
        Me.txtLz = New System.Windows.Forms.TextBox()
        Me.lblLz = New System.Windows.Forms.Label()
        Me.txtLy = New System.Windows.Forms.TextBox()
        Me.lblcmLz = New System.Windows.Forms.Label()
        Me.lblcmLx = New System.Windows.Forms.Label()
        Me.lblcmLy = New System.Windows.Forms.Label()
        Me.txtLx = New System.Windows.Forms.TextBox()
        Me.lblLx = New System.Windows.Forms.Label()
        Me.lblLy = New System.Windows.Forms.Label()
        Me.txtQ = New System.Windows.Forms.Label()
        Me.lblQ = New System.Windows.Forms.Label()
        Me.lblLetreroRc = New System.Windows.Forms.Label()
        Me.lblRc = New System.Windows.Forms.Label()
        Me.pbxEjemploCompacta = New System.Windows.Forms.PictureBox()
        Me.pbxEjemploEsbelta = New System.Windows.Forms.PictureBox()
        Me.lblFu = New System.Windows.Forms.Label()
        Me.lblFy = New System.Windows.Forms.Label()
        Me.lblcmRcInt = New System.Windows.Forms.Label()
        Me.txtRcInt = New System.Windows.Forms.TextBox()
        Me.lblcmRc = New System.Windows.Forms.Label()
        Me.txtRc = New System.Windows.Forms.TextBox()
        Me.txtLra = New System.Windows.Forms.TextBox()
        Me.txtLpp = New System.Windows.Forms.TextBox()
        Me.pbxLra = New System.Windows.Forms.PictureBox()
        Me.pbxLpp = New System.Windows.Forms.PictureBox()
        Me.lblLetreroAnchoEspesor = New System.Windows.Forms.Label()
        Me.btnAISC = New System.Windows.Forms.Button()
        Me.btnRCDF = New System.Windows.Forms.Button()
        Me.lblEscogePerfil = New System.Windows.Forms.Label()
        Me.btnGuardaDatos = New System.Windows.Forms.Button()
        Me.txtTipoPatin = New System.Windows.Forms.TextBox()
        Me.lblTipoPatin = New System.Windows.Forms.Label()
        Me.txtTipoAlma = New System.Windows.Forms.TextBox()
        Me.lblTipoAlma = New System.Windows.Forms.Label()
        Me.lblEscoge = New System.Windows.Forms.Label()
        Me.gbxK = New System.Windows.Forms.GroupBox()
        Me.lblKz = New System.Windows.Forms.Label()
        Me.lblKx = New System.Windows.Forms.Label()
        Me.lblKy = New System.Windows.Forms.Label()
        Me.txtKz = New System.Windows.Forms.TextBox()
        Me.txtKy = New System.Windows.Forms.TextBox()
        Me.txtKx = New System.Windows.Forms.TextBox()
        Me.IRTableAdapter = New Guia_Estudiantil.IRDataSet3TableAdapters.IRTableAdapter()
        CType(Me.gridTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IRDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbSeccion.SuspendLayout()
        CType(Me.pbxSeccion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbMedidas.SuspendLayout()
        CType(Me.pbxEjemplo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxFx.SuspendLayout()
        CType(Me.pbxEjemploCompacta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEjemploEsbelta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLpp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxK.SuspendLayout()
        Me.SuspendLayout()
        '
        'gridTabla
        '
        Me.gridTabla.AllowUserToAddRows = False
        Me.gridTabla.AllowUserToDeleteRows = False
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle9.NullValue = Nothing
        Me.gridTabla.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.gridTabla.AutoGenerateColumns = False
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridTabla.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle40
        Me.gridTabla.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridTabla.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.NombreDataGridViewTextBoxColumn, Me.AreaCm2DataGridViewTextBoxColumn, Me.DCmDataGridViewTextBoxColumn, Me.HCmDataGridViewTextBoxColumn, Me.TwCmDataGridViewTextBoxColumn, Me.BfCmDataGridViewTextBoxColumn, Me.TfCmDataGridViewTextBoxColumn, Me.B2tfDataGridViewTextBoxColumn, Me.HtwDataGridViewTextBoxColumn, Me.PesoKgmDataGridViewTextBoxColumn, Me.IxCm4DataGridViewTextBoxColumn, Me.ZxCm3DataGridViewTextBoxColumn, Me.SxCm3DataGridViewTextBoxColumn, Me.RxCmDataGridViewTextBoxColumn, Me.IyCm4DataGridViewTextBoxColumn, Me.ZyCm3DataGridViewTextBoxColumn, Me.SyCm3DataGridViewTextBoxColumn, Me.RyCmDataGridViewTextBoxColumn, Me.JCm4DataGridViewTextBoxColumn, Me.CwCm6DataGridViewTextBoxColumn})
        Me.gridTabla.DataSource = Me.IRBindingSource
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.139131!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle33.Format = "N2"
        DataGridViewCellStyle33.NullValue = Nothing
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.gridTabla.DefaultCellStyle = DataGridViewCellStyle33
        Me.gridTabla.Enabled = False
        Me.gridTabla.Location = New System.Drawing.Point(183, 2)
        Me.gridTabla.Name = "gridTabla"
        Me.gridTabla.ReadOnly = True
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridTabla.RowHeadersDefaultCellStyle = DataGridViewCellStyle34
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.gridTabla.RowsDefaultCellStyle = DataGridViewCellStyle35
        Me.gridTabla.RowTemplate.Height = 24
        Me.gridTabla.Size = New System.Drawing.Size(898, 294)
        Me.gridTabla.TabIndex = 1
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle36.Format = "N0"
        DataGridViewCellStyle36.NullValue = Nothing
        Me.IDDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle36
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Width = 50
        '
        'NombreDataGridViewTextBoxColumn
        '
        Me.NombreDataGridViewTextBoxColumn.DataPropertyName = "Nombre"
        Me.NombreDataGridViewTextBoxColumn.HeaderText = "Nombre"
        Me.NombreDataGridViewTextBoxColumn.Name = "NombreDataGridViewTextBoxColumn"
        Me.NombreDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AreaCm2DataGridViewTextBoxColumn
        '
        Me.AreaCm2DataGridViewTextBoxColumn.DataPropertyName = "Area cm2"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle37.Format = "N2"
        DataGridViewCellStyle37.NullValue = Nothing
        Me.AreaCm2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle37
        Me.AreaCm2DataGridViewTextBoxColumn.HeaderText = "Area cm2"
        Me.AreaCm2DataGridViewTextBoxColumn.Name = "AreaCm2DataGridViewTextBoxColumn"
        Me.AreaCm2DataGridViewTextBoxColumn.ReadOnly = True
        Me.AreaCm2DataGridViewTextBoxColumn.Width = 90
        '
        'DCmDataGridViewTextBoxColumn
        '
        Me.DCmDataGridViewTextBoxColumn.DataPropertyName = "d cm"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle38.Format = "N2"
        DataGridViewCellStyle38.NullValue = Nothing
        Me.DCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle38
        Me.DCmDataGridViewTextBoxColumn.HeaderText = "d cm"
        Me.DCmDataGridViewTextBoxColumn.Name = "DCmDataGridViewTextBoxColumn"
        Me.DCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.DCmDataGridViewTextBoxColumn.Width = 60
        '
        'HCmDataGridViewTextBoxColumn
        '
        Me.HCmDataGridViewTextBoxColumn.DataPropertyName = "h cm"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle39.Format = "N2"
        DataGridViewCellStyle39.NullValue = Nothing
        Me.HCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle39
        Me.HCmDataGridViewTextBoxColumn.HeaderText = "h cm"
        Me.HCmDataGridViewTextBoxColumn.Name = "HCmDataGridViewTextBoxColumn"
        Me.HCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.HCmDataGridViewTextBoxColumn.Width = 60
        '
        'TwCmDataGridViewTextBoxColumn
        '
        Me.TwCmDataGridViewTextBoxColumn.DataPropertyName = "tw cm"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.TwCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.TwCmDataGridViewTextBoxColumn.HeaderText = "ta cm"
        Me.TwCmDataGridViewTextBoxColumn.Name = "TwCmDataGridViewTextBoxColumn"
        Me.TwCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.TwCmDataGridViewTextBoxColumn.Width = 70
        '
        'BfCmDataGridViewTextBoxColumn
        '
        Me.BfCmDataGridViewTextBoxColumn.DataPropertyName = "bf cm"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.BfCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.BfCmDataGridViewTextBoxColumn.HeaderText = "bp cm"
        Me.BfCmDataGridViewTextBoxColumn.Name = "BfCmDataGridViewTextBoxColumn"
        Me.BfCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.BfCmDataGridViewTextBoxColumn.Width = 70
        '
        'TfCmDataGridViewTextBoxColumn
        '
        Me.TfCmDataGridViewTextBoxColumn.DataPropertyName = "tf cm"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.TfCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.TfCmDataGridViewTextBoxColumn.HeaderText = "tp cm"
        Me.TfCmDataGridViewTextBoxColumn.Name = "TfCmDataGridViewTextBoxColumn"
        Me.TfCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.TfCmDataGridViewTextBoxColumn.Width = 70
        '
        'B2tfDataGridViewTextBoxColumn
        '
        Me.B2tfDataGridViewTextBoxColumn.DataPropertyName = "b-2tf"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.B2tfDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.B2tfDataGridViewTextBoxColumn.HeaderText = "bp / 2tp"
        Me.B2tfDataGridViewTextBoxColumn.Name = "B2tfDataGridViewTextBoxColumn"
        Me.B2tfDataGridViewTextBoxColumn.ReadOnly = True
        Me.B2tfDataGridViewTextBoxColumn.Width = 80
        '
        'HtwDataGridViewTextBoxColumn
        '
        Me.HtwDataGridViewTextBoxColumn.DataPropertyName = "h-tw"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.HtwDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.HtwDataGridViewTextBoxColumn.HeaderText = "h / ta"
        Me.HtwDataGridViewTextBoxColumn.Name = "HtwDataGridViewTextBoxColumn"
        Me.HtwDataGridViewTextBoxColumn.ReadOnly = True
        Me.HtwDataGridViewTextBoxColumn.Width = 60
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
        Me.PesoKgmDataGridViewTextBoxColumn.Width = 85
        '
        'IxCm4DataGridViewTextBoxColumn
        '
        Me.IxCm4DataGridViewTextBoxColumn.DataPropertyName = "Ix cm4"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.IxCm4DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.IxCm4DataGridViewTextBoxColumn.HeaderText = "Ix cm4"
        Me.IxCm4DataGridViewTextBoxColumn.Name = "IxCm4DataGridViewTextBoxColumn"
        Me.IxCm4DataGridViewTextBoxColumn.ReadOnly = True
        Me.IxCm4DataGridViewTextBoxColumn.Width = 90
        '
        'ZxCm3DataGridViewTextBoxColumn
        '
        Me.ZxCm3DataGridViewTextBoxColumn.DataPropertyName = "Zx cm3"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.ZxCm3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.ZxCm3DataGridViewTextBoxColumn.HeaderText = "Zx cm3"
        Me.ZxCm3DataGridViewTextBoxColumn.Name = "ZxCm3DataGridViewTextBoxColumn"
        Me.ZxCm3DataGridViewTextBoxColumn.ReadOnly = True
        Me.ZxCm3DataGridViewTextBoxColumn.Width = 80
        '
        'SxCm3DataGridViewTextBoxColumn
        '
        Me.SxCm3DataGridViewTextBoxColumn.DataPropertyName = "Sx cm3"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.SxCm3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.SxCm3DataGridViewTextBoxColumn.HeaderText = "Sx cm3"
        Me.SxCm3DataGridViewTextBoxColumn.Name = "SxCm3DataGridViewTextBoxColumn"
        Me.SxCm3DataGridViewTextBoxColumn.ReadOnly = True
        Me.SxCm3DataGridViewTextBoxColumn.Width = 80
        '
        'RxCmDataGridViewTextBoxColumn
        '
        Me.RxCmDataGridViewTextBoxColumn.DataPropertyName = "rx cm"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.RxCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.RxCmDataGridViewTextBoxColumn.HeaderText = "rx cm"
        Me.RxCmDataGridViewTextBoxColumn.Name = "RxCmDataGridViewTextBoxColumn"
        Me.RxCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.RxCmDataGridViewTextBoxColumn.Width = 70
        '
        'IyCm4DataGridViewTextBoxColumn
        '
        Me.IyCm4DataGridViewTextBoxColumn.DataPropertyName = "Iy cm4"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Format = "N0"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.IyCm4DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.IyCm4DataGridViewTextBoxColumn.HeaderText = "Iy cm4"
        Me.IyCm4DataGridViewTextBoxColumn.Name = "IyCm4DataGridViewTextBoxColumn"
        Me.IyCm4DataGridViewTextBoxColumn.ReadOnly = True
        Me.IyCm4DataGridViewTextBoxColumn.Width = 80
        '
        'ZyCm3DataGridViewTextBoxColumn
        '
        Me.ZyCm3DataGridViewTextBoxColumn.DataPropertyName = "Zy cm3"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.ZyCm3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.ZyCm3DataGridViewTextBoxColumn.HeaderText = "Zy cm3"
        Me.ZyCm3DataGridViewTextBoxColumn.Name = "ZyCm3DataGridViewTextBoxColumn"
        Me.ZyCm3DataGridViewTextBoxColumn.ReadOnly = True
        Me.ZyCm3DataGridViewTextBoxColumn.Width = 80
        '
        'SyCm3DataGridViewTextBoxColumn
        '
        Me.SyCm3DataGridViewTextBoxColumn.DataPropertyName = "Sy cm3"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.SyCm3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.SyCm3DataGridViewTextBoxColumn.HeaderText = "Sy cm3"
        Me.SyCm3DataGridViewTextBoxColumn.Name = "SyCm3DataGridViewTextBoxColumn"
        Me.SyCm3DataGridViewTextBoxColumn.ReadOnly = True
        Me.SyCm3DataGridViewTextBoxColumn.Width = 80
        '
        'RyCmDataGridViewTextBoxColumn
        '
        Me.RyCmDataGridViewTextBoxColumn.DataPropertyName = "ry cm"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.RyCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle15
        Me.RyCmDataGridViewTextBoxColumn.HeaderText = "ry cm"
        Me.RyCmDataGridViewTextBoxColumn.Name = "RyCmDataGridViewTextBoxColumn"
        Me.RyCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.RyCmDataGridViewTextBoxColumn.Width = 70
        '
        'JCm4DataGridViewTextBoxColumn
        '
        Me.JCm4DataGridViewTextBoxColumn.DataPropertyName = "J cm4"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.JCm4DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.JCm4DataGridViewTextBoxColumn.HeaderText = "J cm4"
        Me.JCm4DataGridViewTextBoxColumn.Name = "JCm4DataGridViewTextBoxColumn"
        Me.JCm4DataGridViewTextBoxColumn.ReadOnly = True
        Me.JCm4DataGridViewTextBoxColumn.Width = 70
        '
        'CwCm6DataGridViewTextBoxColumn
        '
        Me.CwCm6DataGridViewTextBoxColumn.DataPropertyName = "Cw cm6"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.Format = "N0"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.CwCm6DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle17
        Me.CwCm6DataGridViewTextBoxColumn.HeaderText = "Cw cm6"
        Me.CwCm6DataGridViewTextBoxColumn.Name = "CwCm6DataGridViewTextBoxColumn"
        Me.CwCm6DataGridViewTextBoxColumn.ReadOnly = True
        Me.CwCm6DataGridViewTextBoxColumn.Width = 80
        '
        'IRBindingSource
        '
        Me.IRBindingSource.DataMember = "IR"
        Me.IRBindingSource.DataSource = Me.IRDataSet3
        '
        'IRDataSet3
        '
        Me.IRDataSet3.DataSetName = "IRDataSet3"
        Me.IRDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblLetrero
        '
        Me.lblLetrero.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetrero.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetrero.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetrero.ForeColor = System.Drawing.Color.White
        Me.lblLetrero.Location = New System.Drawing.Point(473, 375)
        Me.lblLetrero.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetrero.Name = "lblLetrero"
        Me.lblLetrero.Size = New System.Drawing.Size(95, 45)
        Me.lblLetrero.TabIndex = 2
        Me.lblLetrero.Text = "Anota los datos del elemento"
        Me.lblLetrero.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetrero.Visible = False
        '
        'btnCalculaResistencia
        '
        Me.btnCalculaResistencia.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCalculaResistencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculaResistencia.ForeColor = System.Drawing.Color.White
        Me.btnCalculaResistencia.Location = New System.Drawing.Point(473, 605)
        Me.btnCalculaResistencia.Margin = New System.Windows.Forms.Padding(2)
        Me.btnCalculaResistencia.Name = "btnCalculaResistencia"
        Me.btnCalculaResistencia.Size = New System.Drawing.Size(89, 50)
        Me.btnCalculaResistencia.TabIndex = 3
        Me.btnCalculaResistencia.Text = "Calcula Resistencia"
        Me.btnCalculaResistencia.UseVisualStyleBackColor = False
        Me.btnCalculaResistencia.Visible = False
        '
        'grbSeccion
        '
        Me.grbSeccion.BackColor = System.Drawing.Color.Black
        Me.grbSeccion.Controls.Add(Me.lblLamdaA2)
        Me.grbSeccion.Controls.Add(Me.lblLamdaA1)
        Me.grbSeccion.Controls.Add(Me.lblLamdaP2)
        Me.grbSeccion.Controls.Add(Me.lblLamdaP1)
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
        Me.grbSeccion.Location = New System.Drawing.Point(13, 6)
        Me.grbSeccion.Name = "grbSeccion"
        Me.grbSeccion.Size = New System.Drawing.Size(156, 316)
        Me.grbSeccion.TabIndex = 19
        Me.grbSeccion.TabStop = False
        Me.grbSeccion.Text = "Propiedades sección"
        Me.grbSeccion.Visible = False
        '
        'lblLamdaA2
        '
        Me.lblLamdaA2.BackColor = System.Drawing.Color.White
        Me.lblLamdaA2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLamdaA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLamdaA2.ForeColor = System.Drawing.Color.Black
        Me.lblLamdaA2.Location = New System.Drawing.Point(45, 283)
        Me.lblLamdaA2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLamdaA2.Name = "lblLamdaA2"
        Me.lblLamdaA2.Size = New System.Drawing.Size(105, 22)
        Me.lblLamdaA2.TabIndex = 97
        Me.lblLamdaA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLamdaA1
        '
        Me.lblLamdaA1.BackColor = System.Drawing.Color.White
        Me.lblLamdaA1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLamdaA1.ForeColor = System.Drawing.Color.Black
        Me.lblLamdaA1.Image = CType(resources.GetObject("lblLamdaA1.Image"), System.Drawing.Image)
        Me.lblLamdaA1.Location = New System.Drawing.Point(6, 283)
        Me.lblLamdaA1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLamdaA1.Name = "lblLamdaA1"
        Me.lblLamdaA1.Size = New System.Drawing.Size(40, 22)
        Me.lblLamdaA1.TabIndex = 96
        Me.lblLamdaA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLamdaP2
        '
        Me.lblLamdaP2.BackColor = System.Drawing.Color.White
        Me.lblLamdaP2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLamdaP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLamdaP2.ForeColor = System.Drawing.Color.Black
        Me.lblLamdaP2.Location = New System.Drawing.Point(45, 262)
        Me.lblLamdaP2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLamdaP2.Name = "lblLamdaP2"
        Me.lblLamdaP2.Size = New System.Drawing.Size(105, 22)
        Me.lblLamdaP2.TabIndex = 95
        Me.lblLamdaP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLamdaP1
        '
        Me.lblLamdaP1.BackColor = System.Drawing.Color.White
        Me.lblLamdaP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLamdaP1.ForeColor = System.Drawing.Color.Black
        Me.lblLamdaP1.Image = CType(resources.GetObject("lblLamdaP1.Image"), System.Drawing.Image)
        Me.lblLamdaP1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblLamdaP1.Location = New System.Drawing.Point(6, 262)
        Me.lblLamdaP1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLamdaP1.Name = "lblLamdaP1"
        Me.lblLamdaP1.Size = New System.Drawing.Size(40, 22)
        Me.lblLamdaP1.TabIndex = 94
        Me.lblLamdaP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSy2
        '
        Me.lblSy2.BackColor = System.Drawing.Color.White
        Me.lblSy2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSy2.ForeColor = System.Drawing.Color.Black
        Me.lblSy2.Location = New System.Drawing.Point(119, 186)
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
        Me.lblSx2.Location = New System.Drawing.Point(119, 110)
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
        Me.lblSx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSx.ForeColor = System.Drawing.Color.Black
        Me.lblSx.Location = New System.Drawing.Point(45, 110)
        Me.lblSx.Name = "lblSx"
        Me.lblSx.Size = New System.Drawing.Size(75, 20)
        Me.lblSx.TabIndex = 45
        Me.lblSx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSy
        '
        Me.lblSy.BackColor = System.Drawing.Color.White
        Me.lblSy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSy.ForeColor = System.Drawing.Color.Black
        Me.lblSy.Location = New System.Drawing.Point(45, 186)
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
        Me.lblSy1.Size = New System.Drawing.Size(40, 20)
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
        Me.lblSx1.Size = New System.Drawing.Size(40, 20)
        Me.lblSx1.TabIndex = 44
        Me.lblSx1.Text = "Sx"
        Me.lblSx1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJ2
        '
        Me.lblJ2.BackColor = System.Drawing.Color.White
        Me.lblJ2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJ2.ForeColor = System.Drawing.Color.Black
        Me.lblJ2.Location = New System.Drawing.Point(119, 243)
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
        Me.lblJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJ.ForeColor = System.Drawing.Color.Black
        Me.lblJ.Location = New System.Drawing.Point(45, 243)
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
        Me.lblJ1.Size = New System.Drawing.Size(40, 20)
        Me.lblJ1.TabIndex = 41
        Me.lblJ1.Text = "J"
        Me.lblJ1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCa2
        '
        Me.lblCa2.BackColor = System.Drawing.Color.White
        Me.lblCa2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCa2.ForeColor = System.Drawing.Color.Black
        Me.lblCa2.Location = New System.Drawing.Point(119, 224)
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
        Me.lblCa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCa.ForeColor = System.Drawing.Color.Black
        Me.lblCa.Location = New System.Drawing.Point(45, 224)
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
        Me.lblCa1.Size = New System.Drawing.Size(40, 20)
        Me.lblCa1.TabIndex = 38
        Me.lblCa1.Text = "Ca"
        Me.lblCa1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblry2
        '
        Me.lblry2.BackColor = System.Drawing.Color.White
        Me.lblry2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblry2.ForeColor = System.Drawing.Color.Black
        Me.lblry2.Location = New System.Drawing.Point(119, 205)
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
        Me.lblry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblry.ForeColor = System.Drawing.Color.Black
        Me.lblry.Location = New System.Drawing.Point(45, 205)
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
        Me.lblry1.Size = New System.Drawing.Size(40, 20)
        Me.lblry1.TabIndex = 35
        Me.lblry1.Text = "ry"
        Me.lblry1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZy2
        '
        Me.lblZy2.BackColor = System.Drawing.Color.White
        Me.lblZy2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZy2.ForeColor = System.Drawing.Color.Black
        Me.lblZy2.Location = New System.Drawing.Point(119, 167)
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
        Me.lblZy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZy.ForeColor = System.Drawing.Color.Black
        Me.lblZy.Location = New System.Drawing.Point(45, 167)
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
        Me.lblZy1.Size = New System.Drawing.Size(40, 20)
        Me.lblZy1.TabIndex = 32
        Me.lblZy1.Text = "Zy"
        Me.lblZy1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIy2
        '
        Me.lblIy2.BackColor = System.Drawing.Color.White
        Me.lblIy2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIy2.ForeColor = System.Drawing.Color.Black
        Me.lblIy2.Location = New System.Drawing.Point(119, 148)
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
        Me.lblIy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIy.ForeColor = System.Drawing.Color.Black
        Me.lblIy.Location = New System.Drawing.Point(45, 148)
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
        Me.lblIy1.Size = New System.Drawing.Size(40, 20)
        Me.lblIy1.TabIndex = 29
        Me.lblIy1.Text = "Iy"
        Me.lblIy1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblrx2
        '
        Me.lblrx2.BackColor = System.Drawing.Color.White
        Me.lblrx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrx2.ForeColor = System.Drawing.Color.Black
        Me.lblrx2.Location = New System.Drawing.Point(119, 129)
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
        Me.lblrx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrx.ForeColor = System.Drawing.Color.Black
        Me.lblrx.Location = New System.Drawing.Point(45, 129)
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
        Me.lblrx1.Size = New System.Drawing.Size(40, 20)
        Me.lblrx1.TabIndex = 26
        Me.lblrx1.Text = "rx"
        Me.lblrx1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZx2
        '
        Me.lblZx2.BackColor = System.Drawing.Color.White
        Me.lblZx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZx2.ForeColor = System.Drawing.Color.Black
        Me.lblZx2.Location = New System.Drawing.Point(119, 91)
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
        Me.lblZx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZx.ForeColor = System.Drawing.Color.Black
        Me.lblZx.Location = New System.Drawing.Point(45, 91)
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
        Me.lblZx1.Size = New System.Drawing.Size(40, 20)
        Me.lblZx1.TabIndex = 23
        Me.lblZx1.Text = "Zx"
        Me.lblZx1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIx2
        '
        Me.lblIx2.BackColor = System.Drawing.Color.White
        Me.lblIx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIx2.ForeColor = System.Drawing.Color.Black
        Me.lblIx2.Location = New System.Drawing.Point(119, 72)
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
        Me.lblIx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIx.ForeColor = System.Drawing.Color.Black
        Me.lblIx.Location = New System.Drawing.Point(45, 72)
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
        Me.lblIx1.Size = New System.Drawing.Size(40, 20)
        Me.lblIx1.TabIndex = 20
        Me.lblIx1.Text = "Ix"
        Me.lblIx1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblArea2
        '
        Me.lblArea2.BackColor = System.Drawing.Color.White
        Me.lblArea2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblArea2.ForeColor = System.Drawing.Color.Black
        Me.lblArea2.Location = New System.Drawing.Point(119, 54)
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
        Me.lblArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArea.ForeColor = System.Drawing.Color.Black
        Me.lblArea.Location = New System.Drawing.Point(45, 54)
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
        Me.lblArea1.Size = New System.Drawing.Size(40, 20)
        Me.lblArea1.TabIndex = 17
        Me.lblArea1.Text = "Area"
        Me.lblArea1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPeso2
        '
        Me.lblPeso2.BackColor = System.Drawing.Color.White
        Me.lblPeso2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeso2.ForeColor = System.Drawing.Color.Black
        Me.lblPeso2.Location = New System.Drawing.Point(119, 35)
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
        Me.lblPeso.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeso.ForeColor = System.Drawing.Color.Black
        Me.lblPeso.Location = New System.Drawing.Point(45, 35)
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
        Me.lblPeso1.Size = New System.Drawing.Size(40, 20)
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
        Me.lblNombre.Size = New System.Drawing.Size(144, 20)
        Me.lblNombre.TabIndex = 13
        Me.lblNombre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAcero
        '
        Me.lblAcero.BackColor = System.Drawing.Color.Maroon
        Me.lblAcero.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAcero.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAcero.ForeColor = System.Drawing.Color.White
        Me.lblAcero.Location = New System.Drawing.Point(175, 374)
        Me.lblAcero.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblAcero.Name = "lblAcero"
        Me.lblAcero.Size = New System.Drawing.Size(107, 45)
        Me.lblAcero.TabIndex = 22
        Me.lblAcero.Text = "Acero A572 Gr 50 y Acero A992"
        Me.lblAcero.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbxSeccion
        '
        Me.pbxSeccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxSeccion.Image = CType(resources.GetObject("pbxSeccion.Image"), System.Drawing.Image)
        Me.pbxSeccion.Location = New System.Drawing.Point(7, 327)
        Me.pbxSeccion.Margin = New System.Windows.Forms.Padding(2)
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
        Me.lblb2.ForeColor = System.Drawing.Color.Black
        Me.lblb2.Location = New System.Drawing.Point(86, 17)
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
        Me.lblb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblb.ForeColor = System.Drawing.Color.Black
        Me.lblb.Location = New System.Drawing.Point(37, 17)
        Me.lblb.Name = "lblb"
        Me.lblb.Size = New System.Drawing.Size(50, 20)
        Me.lblb.TabIndex = 54
        Me.lblb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblb1
        '
        Me.lblb1.BackColor = System.Drawing.Color.White
        Me.lblb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb1.ForeColor = System.Drawing.Color.Black
        Me.lblb1.Location = New System.Drawing.Point(5, 17)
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
        Me.lbltp2.Location = New System.Drawing.Point(86, 36)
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
        Me.lbltp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltp.ForeColor = System.Drawing.Color.Black
        Me.lbltp.Location = New System.Drawing.Point(37, 36)
        Me.lbltp.Name = "lbltp"
        Me.lbltp.Size = New System.Drawing.Size(50, 20)
        Me.lbltp.TabIndex = 57
        Me.lbltp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltp1
        '
        Me.lbltp1.BackColor = System.Drawing.Color.White
        Me.lbltp1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp1.ForeColor = System.Drawing.Color.Black
        Me.lbltp1.Location = New System.Drawing.Point(5, 36)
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
        Me.lblta2.Location = New System.Drawing.Point(86, 93)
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
        Me.lblta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblta.ForeColor = System.Drawing.Color.Black
        Me.lblta.Location = New System.Drawing.Point(37, 93)
        Me.lblta.Name = "lblta"
        Me.lblta.Size = New System.Drawing.Size(50, 20)
        Me.lblta.TabIndex = 63
        Me.lblta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblta1
        '
        Me.lblta1.BackColor = System.Drawing.Color.White
        Me.lblta1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblta1.ForeColor = System.Drawing.Color.Black
        Me.lblta1.Location = New System.Drawing.Point(5, 93)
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
        Me.lbld2.Location = New System.Drawing.Point(86, 55)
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
        Me.lbld.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbld.ForeColor = System.Drawing.Color.Black
        Me.lbld.Location = New System.Drawing.Point(37, 55)
        Me.lbld.Name = "lbld"
        Me.lbld.Size = New System.Drawing.Size(50, 20)
        Me.lbld.TabIndex = 60
        Me.lbld.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbld1
        '
        Me.lbld1.BackColor = System.Drawing.Color.White
        Me.lbld1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbld1.ForeColor = System.Drawing.Color.Black
        Me.lbld1.Location = New System.Drawing.Point(5, 55)
        Me.lbld1.Name = "lbld1"
        Me.lbld1.Size = New System.Drawing.Size(33, 20)
        Me.lbld1.TabIndex = 59
        Me.lbld1.Text = "d"
        Me.lbld1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbMedidas
        '
        Me.grbMedidas.BackColor = System.Drawing.Color.Black
        Me.grbMedidas.Controls.Add(Me.lblh2)
        Me.grbMedidas.Controls.Add(Me.lblh)
        Me.grbMedidas.Controls.Add(Me.lblh1)
        Me.grbMedidas.Controls.Add(Me.lbltp2)
        Me.grbMedidas.Controls.Add(Me.lblta2)
        Me.grbMedidas.Controls.Add(Me.lblb1)
        Me.grbMedidas.Controls.Add(Me.lblb)
        Me.grbMedidas.Controls.Add(Me.lblb2)
        Me.grbMedidas.Controls.Add(Me.lblta)
        Me.grbMedidas.Controls.Add(Me.lbld2)
        Me.grbMedidas.Controls.Add(Me.lblta1)
        Me.grbMedidas.Controls.Add(Me.lbltp1)
        Me.grbMedidas.Controls.Add(Me.lbld)
        Me.grbMedidas.Controls.Add(Me.lbltp)
        Me.grbMedidas.Controls.Add(Me.lbld1)
        Me.grbMedidas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbMedidas.ForeColor = System.Drawing.Color.White
        Me.grbMedidas.Location = New System.Drawing.Point(7, 489)
        Me.grbMedidas.Margin = New System.Windows.Forms.Padding(2)
        Me.grbMedidas.Name = "grbMedidas"
        Me.grbMedidas.Padding = New System.Windows.Forms.Padding(2)
        Me.grbMedidas.Size = New System.Drawing.Size(122, 121)
        Me.grbMedidas.TabIndex = 65
        Me.grbMedidas.TabStop = False
        Me.grbMedidas.Text = "Dimensiones"
        Me.grbMedidas.Visible = False
        '
        'lblh2
        '
        Me.lblh2.BackColor = System.Drawing.Color.White
        Me.lblh2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblh2.ForeColor = System.Drawing.Color.Black
        Me.lblh2.Location = New System.Drawing.Point(86, 74)
        Me.lblh2.Name = "lblh2"
        Me.lblh2.Size = New System.Drawing.Size(31, 20)
        Me.lblh2.TabIndex = 67
        Me.lblh2.Text = "cm"
        Me.lblh2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblh
        '
        Me.lblh.BackColor = System.Drawing.Color.White
        Me.lblh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblh.ForeColor = System.Drawing.Color.Black
        Me.lblh.Location = New System.Drawing.Point(37, 74)
        Me.lblh.Name = "lblh"
        Me.lblh.Size = New System.Drawing.Size(50, 20)
        Me.lblh.TabIndex = 66
        Me.lblh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblh1
        '
        Me.lblh1.BackColor = System.Drawing.Color.White
        Me.lblh1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblh1.ForeColor = System.Drawing.Color.Black
        Me.lblh1.Location = New System.Drawing.Point(5, 74)
        Me.lblh1.Name = "lblh1"
        Me.lblh1.Size = New System.Drawing.Size(33, 20)
        Me.lblh1.TabIndex = 65
        Me.lblh1.Text = "h"
        Me.lblh1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbxEjemplo
        '
        Me.pbxEjemplo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxEjemplo.Image = CType(resources.GetObject("pbxEjemplo.Image"), System.Drawing.Image)
        Me.pbxEjemplo.Location = New System.Drawing.Point(580, 310)
        Me.pbxEjemplo.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxEjemplo.Name = "pbxEjemplo"
        Me.pbxEjemplo.Size = New System.Drawing.Size(493, 338)
        Me.pbxEjemplo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxEjemplo.TabIndex = 69
        Me.pbxEjemplo.TabStop = False
        '
        'gbxFx
        '
        Me.gbxFx.BackColor = System.Drawing.Color.Olive
        Me.gbxFx.Controls.Add(Me.lblKLz)
        Me.gbxFx.Controls.Add(Me.lblKly)
        Me.gbxFx.Controls.Add(Me.txtKLz)
        Me.gbxFx.Controls.Add(Me.lblKLx)
        Me.gbxFx.Controls.Add(Me.txtKly)
        Me.gbxFx.Controls.Add(Me.txtKLx)
        Me.gbxFx.Controls.Add(Me.txtLz)
        Me.gbxFx.Controls.Add(Me.lblLz)
        Me.gbxFx.Controls.Add(Me.txtLy)
        Me.gbxFx.Controls.Add(Me.lblcmLz)
        Me.gbxFx.Controls.Add(Me.lblcmLx)
        Me.gbxFx.Controls.Add(Me.lblcmLy)
        Me.gbxFx.Controls.Add(Me.txtLx)
        Me.gbxFx.Controls.Add(Me.lblLx)
        Me.gbxFx.Controls.Add(Me.lblLy)
        Me.gbxFx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxFx.ForeColor = System.Drawing.Color.White
        Me.gbxFx.Location = New System.Drawing.Point(225, 512)
        Me.gbxFx.Margin = New System.Windows.Forms.Padding(2)
        Me.gbxFx.Name = "gbxFx"
        Me.gbxFx.Padding = New System.Windows.Forms.Padding(2)
        Me.gbxFx.Size = New System.Drawing.Size(232, 95)
        Me.gbxFx.TabIndex = 82
        Me.gbxFx.TabStop = False
        Me.gbxFx.Text = "Longitudes libres sin arriostrar"
        Me.gbxFx.Visible = False
        '
        'lblKLz
        '
        Me.lblKLz.BackColor = System.Drawing.Color.White
        Me.lblKLz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKLz.ForeColor = System.Drawing.Color.Black
        Me.lblKLz.Location = New System.Drawing.Point(120, 66)
        Me.lblKLz.Name = "lblKLz"
        Me.lblKLz.Size = New System.Drawing.Size(60, 21)
        Me.lblKLz.TabIndex = 97
        Me.lblKLz.Text = "Lcz ="
        Me.lblKLz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKLz.Visible = False
        '
        'lblKly
        '
        Me.lblKly.BackColor = System.Drawing.Color.White
        Me.lblKly.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKly.ForeColor = System.Drawing.Color.Black
        Me.lblKly.Location = New System.Drawing.Point(120, 42)
        Me.lblKly.Name = "lblKly"
        Me.lblKly.Size = New System.Drawing.Size(60, 21)
        Me.lblKly.TabIndex = 97
        Me.lblKly.Text = "Lcy / ry ="
        Me.lblKly.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKly.Visible = False
        '
        'txtKLz
        '
        Me.txtKLz.BackColor = System.Drawing.Color.White
        Me.txtKLz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKLz.ForeColor = System.Drawing.Color.Black
        Me.txtKLz.Location = New System.Drawing.Point(181, 66)
        Me.txtKLz.Margin = New System.Windows.Forms.Padding(2)
        Me.txtKLz.Name = "txtKLz"
        Me.txtKLz.Size = New System.Drawing.Size(44, 21)
        Me.txtKLz.TabIndex = 90
        Me.txtKLz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtKLz.Visible = False
        '
        'lblKLx
        '
        Me.lblKLx.BackColor = System.Drawing.Color.White
        Me.lblKLx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKLx.ForeColor = System.Drawing.Color.Black
        Me.lblKLx.Location = New System.Drawing.Point(120, 19)
        Me.lblKLx.Name = "lblKLx"
        Me.lblKLx.Size = New System.Drawing.Size(60, 21)
        Me.lblKLx.TabIndex = 97
        Me.lblKLx.Text = "Lcx / rx ="
        Me.lblKLx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKLx.Visible = False
        '
        'txtKly
        '
        Me.txtKly.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKly.ForeColor = System.Drawing.Color.Black
        Me.txtKly.Location = New System.Drawing.Point(181, 42)
        Me.txtKly.Margin = New System.Windows.Forms.Padding(2)
        Me.txtKly.Name = "txtKly"
        Me.txtKly.Size = New System.Drawing.Size(44, 21)
        Me.txtKly.TabIndex = 95
        Me.txtKly.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtKly.Visible = False
        '
        'txtKLx
        '
        Me.txtKLx.BackColor = System.Drawing.Color.White
        Me.txtKLx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKLx.ForeColor = System.Drawing.Color.Black
        Me.txtKLx.Location = New System.Drawing.Point(181, 19)
        Me.txtKLx.Margin = New System.Windows.Forms.Padding(2)
        Me.txtKLx.Name = "txtKLx"
        Me.txtKLx.ReadOnly = True
        Me.txtKLx.Size = New System.Drawing.Size(44, 21)
        Me.txtKLx.TabIndex = 95
        Me.txtKLx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtKLx.Visible = False
        '
        'txtLz
        '
        Me.txtLz.BackColor = System.Drawing.Color.White
        Me.txtLz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLz.ForeColor = System.Drawing.Color.Black
        Me.txtLz.Location = New System.Drawing.Point(46, 66)
        Me.txtLz.Margin = New System.Windows.Forms.Padding(2)
        Me.txtLz.Name = "txtLz"
        Me.txtLz.Size = New System.Drawing.Size(42, 21)
        Me.txtLz.TabIndex = 5
        Me.txtLz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLz
        '
        Me.lblLz.BackColor = System.Drawing.Color.White
        Me.lblLz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLz.ForeColor = System.Drawing.Color.Black
        Me.lblLz.Location = New System.Drawing.Point(7, 66)
        Me.lblLz.Name = "lblLz"
        Me.lblLz.Size = New System.Drawing.Size(38, 21)
        Me.lblLz.TabIndex = 86
        Me.lblLz.Text = "Lcz ="
        Me.lblLz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtLy
        '
        Me.txtLy.BackColor = System.Drawing.Color.White
        Me.txtLy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLy.ForeColor = System.Drawing.Color.Black
        Me.txtLy.Location = New System.Drawing.Point(45, 43)
        Me.txtLy.Margin = New System.Windows.Forms.Padding(2)
        Me.txtLy.Name = "txtLy"
        Me.txtLy.Size = New System.Drawing.Size(42, 21)
        Me.txtLy.TabIndex = 3
        Me.txtLy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblcmLz
        '
        Me.lblcmLz.BackColor = System.Drawing.Color.White
        Me.lblcmLz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmLz.ForeColor = System.Drawing.Color.Black
        Me.lblcmLz.Location = New System.Drawing.Point(88, 66)
        Me.lblcmLz.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmLz.Name = "lblcmLz"
        Me.lblcmLz.Size = New System.Drawing.Size(30, 21)
        Me.lblcmLz.TabIndex = 87
        Me.lblcmLz.Text = "cm"
        Me.lblcmLz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmLx
        '
        Me.lblcmLx.BackColor = System.Drawing.Color.White
        Me.lblcmLx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmLx.ForeColor = System.Drawing.Color.Black
        Me.lblcmLx.Location = New System.Drawing.Point(87, 19)
        Me.lblcmLx.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmLx.Name = "lblcmLx"
        Me.lblcmLx.Size = New System.Drawing.Size(30, 21)
        Me.lblcmLx.TabIndex = 73
        Me.lblcmLx.Text = "cm"
        Me.lblcmLx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmLy
        '
        Me.lblcmLy.BackColor = System.Drawing.Color.White
        Me.lblcmLy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmLy.ForeColor = System.Drawing.Color.Black
        Me.lblcmLy.Location = New System.Drawing.Point(87, 43)
        Me.lblcmLy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmLy.Name = "lblcmLy"
        Me.lblcmLy.Size = New System.Drawing.Size(30, 21)
        Me.lblcmLy.TabIndex = 84
        Me.lblcmLy.Text = "cm"
        Me.lblcmLy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtLx
        '
        Me.txtLx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLx.ForeColor = System.Drawing.Color.Black
        Me.txtLx.Location = New System.Drawing.Point(45, 19)
        Me.txtLx.Margin = New System.Windows.Forms.Padding(2)
        Me.txtLx.Name = "txtLx"
        Me.txtLx.Size = New System.Drawing.Size(42, 21)
        Me.txtLx.TabIndex = 1
        Me.txtLx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLx
        '
        Me.lblLx.BackColor = System.Drawing.Color.White
        Me.lblLx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLx.ForeColor = System.Drawing.Color.Black
        Me.lblLx.Location = New System.Drawing.Point(7, 19)
        Me.lblLx.Name = "lblLx"
        Me.lblLx.Size = New System.Drawing.Size(38, 21)
        Me.lblLx.TabIndex = 71
        Me.lblLx.Text = "Lcx ="
        Me.lblLx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLy
        '
        Me.lblLy.BackColor = System.Drawing.Color.White
        Me.lblLy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLy.ForeColor = System.Drawing.Color.Black
        Me.lblLy.Location = New System.Drawing.Point(7, 43)
        Me.lblLy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLy.Name = "lblLy"
        Me.lblLy.Size = New System.Drawing.Size(38, 21)
        Me.lblLy.TabIndex = 83
        Me.lblLy.Text = "Lcy ="
        Me.lblLy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtQ
        '
        Me.txtQ.BackColor = System.Drawing.Color.White
        Me.txtQ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ.Location = New System.Drawing.Point(416, 623)
        Me.txtQ.Name = "txtQ"
        Me.txtQ.Size = New System.Drawing.Size(35, 21)
        Me.txtQ.TabIndex = 103
        Me.txtQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.txtQ.Visible = False
        '
        'lblQ
        '
        Me.lblQ.BackColor = System.Drawing.Color.White
        Me.lblQ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQ.Location = New System.Drawing.Point(384, 623)
        Me.lblQ.Name = "lblQ"
        Me.lblQ.Size = New System.Drawing.Size(30, 21)
        Me.lblQ.TabIndex = 102
        Me.lblQ.Text = "Q ="
        Me.lblQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblQ.Visible = False
        '
        'lblLetreroRc
        '
        Me.lblLetreroRc.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetreroRc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroRc.ForeColor = System.Drawing.Color.White
        Me.lblLetreroRc.Location = New System.Drawing.Point(56, 613)
        Me.lblLetreroRc.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLetreroRc.Name = "lblLetreroRc"
        Me.lblLetreroRc.Size = New System.Drawing.Size(165, 39)
        Me.lblLetreroRc.TabIndex = 154
        Me.lblLetreroRc.Text = "Resistencia al Pandeo por Flexión y Pandeo Local"
        Me.lblLetreroRc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroRc.Visible = False
        '
        'lblRc
        '
        Me.lblRc.BackColor = System.Drawing.Color.White
        Me.lblRc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRc.Location = New System.Drawing.Point(226, 621)
        Me.lblRc.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblRc.Name = "lblRc"
        Me.lblRc.Size = New System.Drawing.Size(40, 21)
        Me.lblRc.TabIndex = 157
        Me.lblRc.Text = "Rc ="
        Me.lblRc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRc.Visible = False
        '
        'pbxEjemploCompacta
        '
        Me.pbxEjemploCompacta.Image = CType(resources.GetObject("pbxEjemploCompacta.Image"), System.Drawing.Image)
        Me.pbxEjemploCompacta.Location = New System.Drawing.Point(11, 648)
        Me.pbxEjemploCompacta.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxEjemploCompacta.Name = "pbxEjemploCompacta"
        Me.pbxEjemploCompacta.Size = New System.Drawing.Size(10, 10)
        Me.pbxEjemploCompacta.TabIndex = 158
        Me.pbxEjemploCompacta.TabStop = False
        Me.pbxEjemploCompacta.Visible = False
        '
        'pbxEjemploEsbelta
        '
        Me.pbxEjemploEsbelta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxEjemploEsbelta.Image = CType(resources.GetObject("pbxEjemploEsbelta.Image"), System.Drawing.Image)
        Me.pbxEjemploEsbelta.Location = New System.Drawing.Point(28, 648)
        Me.pbxEjemploEsbelta.Margin = New System.Windows.Forms.Padding(2)
        Me.pbxEjemploEsbelta.Name = "pbxEjemploEsbelta"
        Me.pbxEjemploEsbelta.Size = New System.Drawing.Size(10, 10)
        Me.pbxEjemploEsbelta.TabIndex = 159
        Me.pbxEjemploEsbelta.TabStop = False
        Me.pbxEjemploEsbelta.Visible = False
        '
        'lblFu
        '
        Me.lblFu.BackColor = System.Drawing.Color.White
        Me.lblFu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFu.Location = New System.Drawing.Point(286, 399)
        Me.lblFu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFu.Name = "lblFu"
        Me.lblFu.Size = New System.Drawing.Size(179, 21)
        Me.lblFu.TabIndex = 188
        Me.lblFu.Text = "Fu = 4,570 kg/cm2   (450 MPa)"
        Me.lblFu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFy
        '
        Me.lblFy.BackColor = System.Drawing.Color.White
        Me.lblFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFy.Location = New System.Drawing.Point(286, 374)
        Me.lblFy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFy.Name = "lblFy"
        Me.lblFy.Size = New System.Drawing.Size(179, 21)
        Me.lblFy.TabIndex = 187
        Me.lblFy.Text = "Fy = 3,515 kg/cm2   (345 MPa)"
        Me.lblFy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblcmRcInt
        '
        Me.lblcmRcInt.BackColor = System.Drawing.Color.White
        Me.lblcmRcInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRcInt.Location = New System.Drawing.Point(342, 634)
        Me.lblcmRcInt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRcInt.Name = "lblcmRcInt"
        Me.lblcmRcInt.Size = New System.Drawing.Size(37, 21)
        Me.lblcmRcInt.TabIndex = 192
        Me.lblcmRcInt.Text = "kN"
        Me.lblcmRcInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRcInt.Visible = False
        '
        'txtRcInt
        '
        Me.txtRcInt.BackColor = System.Drawing.Color.White
        Me.txtRcInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRcInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRcInt.Location = New System.Drawing.Point(269, 634)
        Me.txtRcInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRcInt.Name = "txtRcInt"
        Me.txtRcInt.ReadOnly = True
        Me.txtRcInt.Size = New System.Drawing.Size(71, 21)
        Me.txtRcInt.TabIndex = 191
        Me.txtRcInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRcInt.Visible = False
        '
        'lblcmRc
        '
        Me.lblcmRc.BackColor = System.Drawing.Color.White
        Me.lblcmRc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmRc.Location = New System.Drawing.Point(342, 612)
        Me.lblcmRc.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcmRc.Name = "lblcmRc"
        Me.lblcmRc.Size = New System.Drawing.Size(37, 21)
        Me.lblcmRc.TabIndex = 190
        Me.lblcmRc.Text = "Ton"
        Me.lblcmRc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmRc.Visible = False
        '
        'txtRc
        '
        Me.txtRc.BackColor = System.Drawing.Color.White
        Me.txtRc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRc.Location = New System.Drawing.Point(269, 612)
        Me.txtRc.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRc.Name = "txtRc"
        Me.txtRc.ReadOnly = True
        Me.txtRc.Size = New System.Drawing.Size(71, 21)
        Me.txtRc.TabIndex = 189
        Me.txtRc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRc.Visible = False
        '
        'txtLra
        '
        Me.txtLra.BackColor = System.Drawing.Color.White
        Me.txtLra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLra.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLra.Location = New System.Drawing.Point(516, 341)
        Me.txtLra.Name = "txtLra"
        Me.txtLra.ReadOnly = True
        Me.txtLra.Size = New System.Drawing.Size(46, 21)
        Me.txtLra.TabIndex = 267
        Me.txtLra.Text = "35.90"
        Me.txtLra.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLra.Visible = False
        '
        'txtLpp
        '
        Me.txtLpp.BackColor = System.Drawing.Color.White
        Me.txtLpp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLpp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLpp.Location = New System.Drawing.Point(323, 341)
        Me.txtLpp.Name = "txtLpp"
        Me.txtLpp.ReadOnly = True
        Me.txtLpp.Size = New System.Drawing.Size(46, 21)
        Me.txtLpp.TabIndex = 266
        Me.txtLpp.Text = "13.49"
        Me.txtLpp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLpp.Visible = False
        '
        'pbxLra
        '
        Me.pbxLra.BackColor = System.Drawing.Color.White
        Me.pbxLra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLra.Image = CType(resources.GetObject("pbxLra.Image"), System.Drawing.Image)
        Me.pbxLra.Location = New System.Drawing.Point(373, 334)
        Me.pbxLra.Name = "pbxLra"
        Me.pbxLra.Size = New System.Drawing.Size(140, 34)
        Me.pbxLra.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLra.TabIndex = 265
        Me.pbxLra.TabStop = False
        Me.pbxLra.Visible = False
        '
        'pbxLpp
        '
        Me.pbxLpp.BackColor = System.Drawing.Color.White
        Me.pbxLpp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLpp.Image = CType(resources.GetObject("pbxLpp.Image"), System.Drawing.Image)
        Me.pbxLpp.Location = New System.Drawing.Point(180, 333)
        Me.pbxLpp.Name = "pbxLpp"
        Me.pbxLpp.Size = New System.Drawing.Size(141, 34)
        Me.pbxLpp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLpp.TabIndex = 264
        Me.pbxLpp.TabStop = False
        Me.pbxLpp.Visible = False
        '
        'lblLetreroAnchoEspesor
        '
        Me.lblLetreroAnchoEspesor.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLetreroAnchoEspesor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroAnchoEspesor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroAnchoEspesor.ForeColor = System.Drawing.Color.White
        Me.lblLetreroAnchoEspesor.Location = New System.Drawing.Point(180, 304)
        Me.lblLetreroAnchoEspesor.Name = "lblLetreroAnchoEspesor"
        Me.lblLetreroAnchoEspesor.Size = New System.Drawing.Size(382, 25)
        Me.lblLetreroAnchoEspesor.TabIndex = 268
        Me.lblLetreroAnchoEspesor.Text = "      Relaciones máximas ancho / espesor"
        Me.lblLetreroAnchoEspesor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroAnchoEspesor.Visible = False
        '
        'btnAISC
        '
        Me.btnAISC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAISC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAISC.ForeColor = System.Drawing.Color.White
        Me.btnAISC.Location = New System.Drawing.Point(377, 468)
        Me.btnAISC.Name = "btnAISC"
        Me.btnAISC.Size = New System.Drawing.Size(69, 41)
        Me.btnAISC.TabIndex = 271
        Me.btnAISC.Text = "AISC 2016"
        Me.btnAISC.UseVisualStyleBackColor = False
        '
        'btnRCDF
        '
        Me.btnRCDF.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnRCDF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRCDF.ForeColor = System.Drawing.Color.White
        Me.btnRCDF.Location = New System.Drawing.Point(377, 424)
        Me.btnRCDF.Name = "btnRCDF"
        Me.btnRCDF.Size = New System.Drawing.Size(69, 41)
        Me.btnRCDF.TabIndex = 270
        Me.btnRCDF.Text = "NTC 2017"
        Me.btnRCDF.UseVisualStyleBackColor = False
        '
        'lblEscogePerfil
        '
        Me.lblEscogePerfil.BackColor = System.Drawing.Color.Green
        Me.lblEscogePerfil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEscogePerfil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEscogePerfil.ForeColor = System.Drawing.Color.White
        Me.lblEscogePerfil.Location = New System.Drawing.Point(175, 424)
        Me.lblEscogePerfil.Name = "lblEscogePerfil"
        Me.lblEscogePerfil.Size = New System.Drawing.Size(180, 41)
        Me.lblEscogePerfil.TabIndex = 269
        Me.lblEscogePerfil.Text = "Escoge la Especificación con la que quieres trabajar"
        Me.lblEscogePerfil.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnGuardaDatos
        '
        Me.btnGuardaDatos.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnGuardaDatos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGuardaDatos.ForeColor = System.Drawing.Color.White
        Me.btnGuardaDatos.Location = New System.Drawing.Point(217, 467)
        Me.btnGuardaDatos.Name = "btnGuardaDatos"
        Me.btnGuardaDatos.Size = New System.Drawing.Size(110, 40)
        Me.btnGuardaDatos.TabIndex = 272
        Me.btnGuardaDatos.Text = "Guarda Datos"
        Me.btnGuardaDatos.UseVisualStyleBackColor = False
        Me.btnGuardaDatos.Visible = False
        '
        'txtTipoPatin
        '
        Me.txtTipoPatin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTipoPatin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoPatin.Location = New System.Drawing.Point(470, 519)
        Me.txtTipoPatin.Name = "txtTipoPatin"
        Me.txtTipoPatin.Size = New System.Drawing.Size(92, 22)
        Me.txtTipoPatin.TabIndex = 276
        Me.txtTipoPatin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTipoPatin.Visible = False
        '
        'lblTipoPatin
        '
        Me.lblTipoPatin.BackColor = System.Drawing.Color.White
        Me.lblTipoPatin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTipoPatin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoPatin.Location = New System.Drawing.Point(470, 494)
        Me.lblTipoPatin.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTipoPatin.Name = "lblTipoPatin"
        Me.lblTipoPatin.Size = New System.Drawing.Size(92, 22)
        Me.lblTipoPatin.TabIndex = 275
        Me.lblTipoPatin.Text = "Tipo de Patín"
        Me.lblTipoPatin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTipoPatin.Visible = False
        '
        'txtTipoAlma
        '
        Me.txtTipoAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTipoAlma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoAlma.Location = New System.Drawing.Point(470, 574)
        Me.txtTipoAlma.Name = "txtTipoAlma"
        Me.txtTipoAlma.Size = New System.Drawing.Size(92, 22)
        Me.txtTipoAlma.TabIndex = 274
        Me.txtTipoAlma.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTipoAlma.Visible = False
        '
        'lblTipoAlma
        '
        Me.lblTipoAlma.BackColor = System.Drawing.Color.White
        Me.lblTipoAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTipoAlma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoAlma.Location = New System.Drawing.Point(470, 549)
        Me.lblTipoAlma.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTipoAlma.Name = "lblTipoAlma"
        Me.lblTipoAlma.Size = New System.Drawing.Size(92, 22)
        Me.lblTipoAlma.TabIndex = 273
        Me.lblTipoAlma.Text = "Tipo de Alma"
        Me.lblTipoAlma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTipoAlma.Visible = False
        '
        'lblEscoge
        '
        Me.lblEscoge.BackColor = System.Drawing.Color.Green
        Me.lblEscoge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEscoge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEscoge.ForeColor = System.Drawing.Color.White
        Me.lblEscoge.Location = New System.Drawing.Point(458, 439)
        Me.lblEscoge.Name = "lblEscoge"
        Me.lblEscoge.Size = New System.Drawing.Size(110, 35)
        Me.lblEscoge.TabIndex = 311
        Me.lblEscoge.Text = "Escoge un perfil de la tabla"
        Me.lblEscoge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEscoge.Visible = False
        '
        'gbxK
        '
        Me.gbxK.BackColor = System.Drawing.Color.Olive
        Me.gbxK.Controls.Add(Me.lblKz)
        Me.gbxK.Controls.Add(Me.lblKx)
        Me.gbxK.Controls.Add(Me.lblKy)
        Me.gbxK.Controls.Add(Me.txtKz)
        Me.gbxK.Controls.Add(Me.txtKy)
        Me.gbxK.Controls.Add(Me.txtKx)
        Me.gbxK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxK.ForeColor = System.Drawing.Color.White
        Me.gbxK.Location = New System.Drawing.Point(136, 512)
        Me.gbxK.Margin = New System.Windows.Forms.Padding(2)
        Me.gbxK.Name = "gbxK"
        Me.gbxK.Padding = New System.Windows.Forms.Padding(2)
        Me.gbxK.Size = New System.Drawing.Size(85, 95)
        Me.gbxK.TabIndex = 312
        Me.gbxK.TabStop = False
        Me.gbxK.Text = "Valor de K"
        Me.gbxK.Visible = False
        '
        'lblKz
        '
        Me.lblKz.BackColor = System.Drawing.Color.White
        Me.lblKz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKz.ForeColor = System.Drawing.Color.Black
        Me.lblKz.Location = New System.Drawing.Point(5, 66)
        Me.lblKz.Name = "lblKz"
        Me.lblKz.Size = New System.Drawing.Size(38, 21)
        Me.lblKz.TabIndex = 98
        Me.lblKz.Text = "Kz ="
        Me.lblKz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKx
        '
        Me.lblKx.BackColor = System.Drawing.Color.White
        Me.lblKx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKx.ForeColor = System.Drawing.Color.Black
        Me.lblKx.Location = New System.Drawing.Point(5, 19)
        Me.lblKx.Name = "lblKx"
        Me.lblKx.Size = New System.Drawing.Size(38, 21)
        Me.lblKx.TabIndex = 96
        Me.lblKx.Text = "Kx ="
        Me.lblKx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKy
        '
        Me.lblKy.BackColor = System.Drawing.Color.White
        Me.lblKy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKy.ForeColor = System.Drawing.Color.Black
        Me.lblKy.Location = New System.Drawing.Point(5, 43)
        Me.lblKy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblKy.Name = "lblKy"
        Me.lblKy.Size = New System.Drawing.Size(38, 21)
        Me.lblKy.TabIndex = 97
        Me.lblKy.Text = "Ky ="
        Me.lblKy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKz
        '
        Me.txtKz.BackColor = System.Drawing.Color.White
        Me.txtKz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKz.ForeColor = System.Drawing.Color.Black
        Me.txtKz.Location = New System.Drawing.Point(44, 66)
        Me.txtKz.Margin = New System.Windows.Forms.Padding(2)
        Me.txtKz.Name = "txtKz"
        Me.txtKz.ReadOnly = True
        Me.txtKz.Size = New System.Drawing.Size(35, 21)
        Me.txtKz.TabIndex = 90
        Me.txtKz.Text = "1"
        Me.txtKz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKy
        '
        Me.txtKy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKy.ForeColor = System.Drawing.Color.Black
        Me.txtKy.Location = New System.Drawing.Point(44, 42)
        Me.txtKy.Margin = New System.Windows.Forms.Padding(2)
        Me.txtKy.Name = "txtKy"
        Me.txtKy.ReadOnly = True
        Me.txtKy.Size = New System.Drawing.Size(35, 21)
        Me.txtKy.TabIndex = 95
        Me.txtKy.Text = "1"
        Me.txtKy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKx
        '
        Me.txtKx.BackColor = System.Drawing.Color.White
        Me.txtKx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKx.ForeColor = System.Drawing.Color.Black
        Me.txtKx.Location = New System.Drawing.Point(44, 19)
        Me.txtKx.Margin = New System.Windows.Forms.Padding(2)
        Me.txtKx.Name = "txtKx"
        Me.txtKx.ReadOnly = True
        Me.txtKx.Size = New System.Drawing.Size(35, 21)
        Me.txtKx.TabIndex = 95
        Me.txtKx.Text = "1"
        Me.txtKx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IRTableAdapter
        '
        Me.IRTableAdapter.ClearBeforeFill = True
        '
        'frmDatosSeccion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1084, 662)
        Me.Controls.Add(Me.gbxK)
        Me.Controls.Add(Me.lblEscoge)
        Me.Controls.Add(Me.txtTipoPatin)
        Me.Controls.Add(Me.lblTipoPatin)
        Me.Controls.Add(Me.txtTipoAlma)
        Me.Controls.Add(Me.lblTipoAlma)
        Me.Controls.Add(Me.btnGuardaDatos)
        Me.Controls.Add(Me.btnAISC)
        Me.Controls.Add(Me.btnRCDF)
        Me.Controls.Add(Me.lblEscogePerfil)
        Me.Controls.Add(Me.lblLetreroAnchoEspesor)
        Me.Controls.Add(Me.txtLra)
        Me.Controls.Add(Me.txtLpp)
        Me.Controls.Add(Me.pbxLra)
        Me.Controls.Add(Me.pbxLpp)
        Me.Controls.Add(Me.lblcmRcInt)
        Me.Controls.Add(Me.txtRcInt)
        Me.Controls.Add(Me.lblcmRc)
        Me.Controls.Add(Me.txtRc)
        Me.Controls.Add(Me.lblFu)
        Me.Controls.Add(Me.lblFy)
        Me.Controls.Add(Me.pbxEjemploEsbelta)
        Me.Controls.Add(Me.pbxEjemploCompacta)
        Me.Controls.Add(Me.lblRc)
        Me.Controls.Add(Me.lblLetreroRc)
        Me.Controls.Add(Me.txtQ)
        Me.Controls.Add(Me.lblQ)
        Me.Controls.Add(Me.gbxFx)
        Me.Controls.Add(Me.pbxEjemplo)
        Me.Controls.Add(Me.grbMedidas)
        Me.Controls.Add(Me.pbxSeccion)
        Me.Controls.Add(Me.lblAcero)
        Me.Controls.Add(Me.grbSeccion)
        Me.Controls.Add(Me.btnCalculaResistencia)
        Me.Controls.Add(Me.lblLetrero)
        Me.Controls.Add(Me.gridTabla)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmDatosSeccion"
        Me.Text = "Datos de la sección transversal IR"
        CType(Me.gridTabla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IRDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbSeccion.ResumeLayout(False)
        CType(Me.pbxSeccion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbMedidas.ResumeLayout(False)
        CType(Me.pbxEjemplo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxFx.ResumeLayout(False)
        Me.gbxFx.PerformLayout()
        CType(Me.pbxEjemploCompacta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEjemploEsbelta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLpp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxK.ResumeLayout(False)
        Me.gbxK.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

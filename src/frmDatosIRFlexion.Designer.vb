Partial Class frmDatosIRFlexion
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDatosIRFlexion))
        Me.gridTabla = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NombreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZxCm3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SxCm3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TwCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BfCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TfCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B2tfDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HtwDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KdisCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DTornilloDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PesoKgmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AreaCm2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IxCm4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RxCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IyCm4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZyCm3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SyCm3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RyCmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JCm4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CwCm6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IRDataSet2 = New Guia_Estudiantil.IRDataSet2()
        Me.lblEscogePerfil = New System.Windows.Forms.Label()
        Me.btnCalculaResistencia = New System.Windows.Forms.Button()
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
        Me.lblMLat = New System.Windows.Forms.Label()
        Me.lblMLoc = New System.Windows.Forms.Label()
        Me.lbltxtMLoc = New System.Windows.Forms.Label()
        Me.lblcmMLoc = New System.Windows.Forms.Label()
        Me.lblLateral = New System.Windows.Forms.Label()
        Me.lblLocal = New System.Windows.Forms.Label()
        Me.lblMr = New System.Windows.Forms.Label()
        Me.lblLb = New System.Windows.Forms.Label()
        Me.lblcmLb = New System.Windows.Forms.Label()
        Me.lblMmax = New System.Windows.Forms.Label()
        Me.lblcmMmax = New System.Windows.Forms.Label()
        Me.lblMb = New System.Windows.Forms.Label()
        Me.lblcmMb = New System.Windows.Forms.Label()
        Me.lblMc = New System.Windows.Forms.Label()
        Me.lblcmMc = New System.Windows.Forms.Label()
        Me.lblMa = New System.Windows.Forms.Label()
        Me.lblcmMa = New System.Windows.Forms.Label()
        Me.lblAnotaDatos = New System.Windows.Forms.Label()
        Me.txtMa = New System.Windows.Forms.TextBox()
        Me.txtMc = New System.Windows.Forms.TextBox()
        Me.txtMmax = New System.Windows.Forms.TextBox()
        Me.txtMb = New System.Windows.Forms.TextBox()
        Me.txtLb = New System.Windows.Forms.TextBox()
        Me.btnGuardaCb = New System.Windows.Forms.Button()
        Me.btnCalculaCb = New System.Windows.Forms.Button()
        Me.txtCb = New System.Windows.Forms.TextBox()
        Me.pbxCb = New System.Windows.Forms.PictureBox()
        Me.lblTipoAlma = New System.Windows.Forms.Label()
        Me.txtTipoAlma = New System.Windows.Forms.TextBox()
        Me.btnLb = New System.Windows.Forms.Button()
        Me.lblLetreroCb = New System.Windows.Forms.Label()
        Me.lblFlexión = New System.Windows.Forms.Label()
        Me.lblMf = New System.Windows.Forms.Label()
        Me.lblTipoPatin = New System.Windows.Forms.Label()
        Me.txtTipoPatin = New System.Windows.Forms.TextBox()
        Me.lblCb = New System.Windows.Forms.Label()
        Me.txtLra = New System.Windows.Forms.TextBox()
        Me.pbxLamra = New System.Windows.Forms.PictureBox()
        Me.txtLpa = New System.Windows.Forms.TextBox()
        Me.pbxLampa = New System.Windows.Forms.PictureBox()
        Me.txtLrp = New System.Windows.Forms.TextBox()
        Me.pbxLamrp = New System.Windows.Forms.PictureBox()
        Me.txtLpp = New System.Windows.Forms.TextBox()
        Me.pbxLampp = New System.Windows.Forms.PictureBox()
        Me.lblFy = New System.Windows.Forms.Label()
        Me.lbltxtMfInt = New System.Windows.Forms.Label()
        Me.lblcmMfInt = New System.Windows.Forms.Label()
        Me.lbltxtMf = New System.Windows.Forms.Label()
        Me.lblcmMf = New System.Windows.Forms.Label()
        Me.lbltxtMLatInt = New System.Windows.Forms.Label()
        Me.lblcmMLatInt = New System.Windows.Forms.Label()
        Me.lbltxtMLat = New System.Windows.Forms.Label()
        Me.lblcmMLat = New System.Windows.Forms.Label()
        Me.lbltxtMLocInt = New System.Windows.Forms.Label()
        Me.lblcmMLocInt = New System.Windows.Forms.Label()
        Me.lbltxtMrInt = New System.Windows.Forms.Label()
        Me.lblcmMrInt = New System.Windows.Forms.Label()
        Me.lbltxtMr = New System.Windows.Forms.Label()
        Me.lblcmMr = New System.Windows.Forms.Label()
        Me.txtMmaxInt = New System.Windows.Forms.TextBox()
        Me.lblcmMmaxInt = New System.Windows.Forms.Label()
        Me.txtMaInt = New System.Windows.Forms.TextBox()
        Me.lblcmMaInt = New System.Windows.Forms.Label()
        Me.txtMbInt = New System.Windows.Forms.TextBox()
        Me.lblcmMbInt = New System.Windows.Forms.Label()
        Me.txtMcInt = New System.Windows.Forms.TextBox()
        Me.lblcmMcInt = New System.Windows.Forms.Label()
        Me.lblRsistencia = New System.Windows.Forms.Label()
        Me.btnMmax = New System.Windows.Forms.Button()
        Me.btnMB = New System.Windows.Forms.Button()
        Me.btnMA = New System.Windows.Forms.Button()
        Me.btnMC = New System.Windows.Forms.Button()
        Me.IRTableAdapter = New Guia_Estudiantil.IRDataSet2TableAdapters.IRTableAdapter()
        Me.btnRCDF = New System.Windows.Forms.Button()
        Me.btnAISC = New System.Windows.Forms.Button()
        Me.txtLp1 = New System.Windows.Forms.TextBox()
        Me.pbxLp1 = New System.Windows.Forms.PictureBox()
        Me.pbxLp2 = New System.Windows.Forms.PictureBox()
        Me.pbxLp3 = New System.Windows.Forms.PictureBox()
        Me.pbxLpp = New System.Windows.Forms.PictureBox()
        Me.pbxLrp = New System.Windows.Forms.PictureBox()
        Me.pbxLpa = New System.Windows.Forms.PictureBox()
        Me.pbxLra = New System.Windows.Forms.PictureBox()
        Me.pbxLa2 = New System.Windows.Forms.PictureBox()
        Me.pbxLa3 = New System.Windows.Forms.PictureBox()
        Me.pbxEjemploCompacto = New System.Windows.Forms.PictureBox()
        Me.pbxEjemploNoCompacto = New System.Windows.Forms.PictureBox()
        CType(Me.gridTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IRDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbSeccion.SuspendLayout()
        CType(Me.pbxSeccion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbMedidas.SuspendLayout()
        CType(Me.pbxEjemplo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxCb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLamra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLampa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLamrp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLampp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLp2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLp3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLpp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLrp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLpa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLa2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLa3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEjemploCompacto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEjemploNoCompacto, System.ComponentModel.ISupportInitialize).BeginInit()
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
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gridTabla.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.gridTabla.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridTabla.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.NombreDataGridViewTextBoxColumn, Me.ZxCm3DataGridViewTextBoxColumn, Me.SxCm3DataGridViewTextBoxColumn, Me.DCmDataGridViewTextBoxColumn, Me.HCmDataGridViewTextBoxColumn, Me.TwCmDataGridViewTextBoxColumn, Me.BfCmDataGridViewTextBoxColumn, Me.TfCmDataGridViewTextBoxColumn, Me.B2tfDataGridViewTextBoxColumn, Me.HtwDataGridViewTextBoxColumn, Me.KdisCmDataGridViewTextBoxColumn, Me.GCmDataGridViewTextBoxColumn, Me.DTornilloDataGridViewTextBoxColumn, Me.PesoKgmDataGridViewTextBoxColumn, Me.AreaCm2DataGridViewTextBoxColumn, Me.IxCm4DataGridViewTextBoxColumn, Me.RxCmDataGridViewTextBoxColumn, Me.IyCm4DataGridViewTextBoxColumn, Me.ZyCm3DataGridViewTextBoxColumn, Me.SyCm3DataGridViewTextBoxColumn, Me.RyCmDataGridViewTextBoxColumn, Me.JCm4DataGridViewTextBoxColumn, Me.CwCm6DataGridViewTextBoxColumn})
        Me.gridTabla.DataSource = Me.IRBindingSource
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.gridTabla.DefaultCellStyle = DataGridViewCellStyle12
        Me.gridTabla.Enabled = False
        Me.gridTabla.Location = New System.Drawing.Point(206, 2)
        Me.gridTabla.Margin = New System.Windows.Forms.Padding(4)
        Me.gridTabla.Name = "gridTabla"
        Me.gridTabla.ReadOnly = True
        Me.gridTabla.RowTemplate.Height = 24
        Me.gridTabla.Size = New System.Drawing.Size(875, 241)
        Me.gridTabla.TabIndex = 10
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Format = "N0"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.IDDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Width = 40
        '
        'NombreDataGridViewTextBoxColumn
        '
        Me.NombreDataGridViewTextBoxColumn.DataPropertyName = "Nombre"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NombreDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.NombreDataGridViewTextBoxColumn.HeaderText = "Nombre"
        Me.NombreDataGridViewTextBoxColumn.Name = "NombreDataGridViewTextBoxColumn"
        Me.NombreDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZxCm3DataGridViewTextBoxColumn
        '
        Me.ZxCm3DataGridViewTextBoxColumn.DataPropertyName = "Zx cm3"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.ZxCm3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle15
        Me.ZxCm3DataGridViewTextBoxColumn.HeaderText = "Zx cm3"
        Me.ZxCm3DataGridViewTextBoxColumn.Name = "ZxCm3DataGridViewTextBoxColumn"
        Me.ZxCm3DataGridViewTextBoxColumn.ReadOnly = True
        Me.ZxCm3DataGridViewTextBoxColumn.Width = 80
        '
        'SxCm3DataGridViewTextBoxColumn
        '
        Me.SxCm3DataGridViewTextBoxColumn.DataPropertyName = "Sx cm3"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.SxCm3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.SxCm3DataGridViewTextBoxColumn.HeaderText = "Sx cm3"
        Me.SxCm3DataGridViewTextBoxColumn.Name = "SxCm3DataGridViewTextBoxColumn"
        Me.SxCm3DataGridViewTextBoxColumn.ReadOnly = True
        Me.SxCm3DataGridViewTextBoxColumn.Width = 80
        '
        'DCmDataGridViewTextBoxColumn
        '
        Me.DCmDataGridViewTextBoxColumn.DataPropertyName = "d cm"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.DCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle17
        Me.DCmDataGridViewTextBoxColumn.HeaderText = "d cm"
        Me.DCmDataGridViewTextBoxColumn.Name = "DCmDataGridViewTextBoxColumn"
        Me.DCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.DCmDataGridViewTextBoxColumn.Width = 60
        '
        'HCmDataGridViewTextBoxColumn
        '
        Me.HCmDataGridViewTextBoxColumn.DataPropertyName = "h cm"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.HCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.HCmDataGridViewTextBoxColumn.HeaderText = "h cm"
        Me.HCmDataGridViewTextBoxColumn.Name = "HCmDataGridViewTextBoxColumn"
        Me.HCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.HCmDataGridViewTextBoxColumn.Width = 60
        '
        'TwCmDataGridViewTextBoxColumn
        '
        Me.TwCmDataGridViewTextBoxColumn.DataPropertyName = "tw cm"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.Format = "N2"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.TwCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle19
        Me.TwCmDataGridViewTextBoxColumn.HeaderText = "ta cm"
        Me.TwCmDataGridViewTextBoxColumn.Name = "TwCmDataGridViewTextBoxColumn"
        Me.TwCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.TwCmDataGridViewTextBoxColumn.Width = 70
        '
        'BfCmDataGridViewTextBoxColumn
        '
        Me.BfCmDataGridViewTextBoxColumn.DataPropertyName = "bf cm"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.Format = "N2"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.BfCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle20
        Me.BfCmDataGridViewTextBoxColumn.HeaderText = "bp cm"
        Me.BfCmDataGridViewTextBoxColumn.Name = "BfCmDataGridViewTextBoxColumn"
        Me.BfCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.BfCmDataGridViewTextBoxColumn.Width = 70
        '
        'TfCmDataGridViewTextBoxColumn
        '
        Me.TfCmDataGridViewTextBoxColumn.DataPropertyName = "tf cm"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.Format = "N2"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.TfCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle21
        Me.TfCmDataGridViewTextBoxColumn.HeaderText = "tp cm"
        Me.TfCmDataGridViewTextBoxColumn.Name = "TfCmDataGridViewTextBoxColumn"
        Me.TfCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.TfCmDataGridViewTextBoxColumn.Width = 70
        '
        'B2tfDataGridViewTextBoxColumn
        '
        Me.B2tfDataGridViewTextBoxColumn.DataPropertyName = "b-2tf"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.Format = "N2"
        DataGridViewCellStyle22.NullValue = Nothing
        Me.B2tfDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle22
        Me.B2tfDataGridViewTextBoxColumn.HeaderText = "b / 2tp"
        Me.B2tfDataGridViewTextBoxColumn.Name = "B2tfDataGridViewTextBoxColumn"
        Me.B2tfDataGridViewTextBoxColumn.ReadOnly = True
        Me.B2tfDataGridViewTextBoxColumn.Width = 80
        '
        'HtwDataGridViewTextBoxColumn
        '
        Me.HtwDataGridViewTextBoxColumn.DataPropertyName = "h-tw"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.Format = "N2"
        DataGridViewCellStyle23.NullValue = Nothing
        Me.HtwDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle23
        Me.HtwDataGridViewTextBoxColumn.HeaderText = "h / ta"
        Me.HtwDataGridViewTextBoxColumn.Name = "HtwDataGridViewTextBoxColumn"
        Me.HtwDataGridViewTextBoxColumn.ReadOnly = True
        Me.HtwDataGridViewTextBoxColumn.Width = 80
        '
        'KdisCmDataGridViewTextBoxColumn
        '
        Me.KdisCmDataGridViewTextBoxColumn.DataPropertyName = "kdis cm"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.Format = "N2"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.KdisCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle24
        Me.KdisCmDataGridViewTextBoxColumn.HeaderText = "k cm"
        Me.KdisCmDataGridViewTextBoxColumn.Name = "KdisCmDataGridViewTextBoxColumn"
        Me.KdisCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.KdisCmDataGridViewTextBoxColumn.Width = 60
        '
        'GCmDataGridViewTextBoxColumn
        '
        Me.GCmDataGridViewTextBoxColumn.DataPropertyName = "g cm"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.Format = "N2"
        DataGridViewCellStyle25.NullValue = Nothing
        Me.GCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle25
        Me.GCmDataGridViewTextBoxColumn.HeaderText = "g cm"
        Me.GCmDataGridViewTextBoxColumn.Name = "GCmDataGridViewTextBoxColumn"
        Me.GCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.GCmDataGridViewTextBoxColumn.Width = 60
        '
        'DTornilloDataGridViewTextBoxColumn
        '
        Me.DTornilloDataGridViewTextBoxColumn.DataPropertyName = "D tornillo"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.Format = "N2"
        DataGridViewCellStyle26.NullValue = Nothing
        Me.DTornilloDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle26
        Me.DTornilloDataGridViewTextBoxColumn.HeaderText = "D tor"
        Me.DTornilloDataGridViewTextBoxColumn.Name = "DTornilloDataGridViewTextBoxColumn"
        Me.DTornilloDataGridViewTextBoxColumn.ReadOnly = True
        Me.DTornilloDataGridViewTextBoxColumn.Width = 70
        '
        'PesoKgmDataGridViewTextBoxColumn
        '
        Me.PesoKgmDataGridViewTextBoxColumn.DataPropertyName = "peso kg/m"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle27.Format = "N2"
        DataGridViewCellStyle27.NullValue = Nothing
        Me.PesoKgmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle27
        Me.PesoKgmDataGridViewTextBoxColumn.HeaderText = "peso kg/m"
        Me.PesoKgmDataGridViewTextBoxColumn.Name = "PesoKgmDataGridViewTextBoxColumn"
        Me.PesoKgmDataGridViewTextBoxColumn.ReadOnly = True
        Me.PesoKgmDataGridViewTextBoxColumn.Width = 90
        '
        'AreaCm2DataGridViewTextBoxColumn
        '
        Me.AreaCm2DataGridViewTextBoxColumn.DataPropertyName = "Area cm2"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.Format = "N2"
        DataGridViewCellStyle28.NullValue = Nothing
        Me.AreaCm2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle28
        Me.AreaCm2DataGridViewTextBoxColumn.HeaderText = "Area cm2"
        Me.AreaCm2DataGridViewTextBoxColumn.Name = "AreaCm2DataGridViewTextBoxColumn"
        Me.AreaCm2DataGridViewTextBoxColumn.ReadOnly = True
        Me.AreaCm2DataGridViewTextBoxColumn.Width = 90
        '
        'IxCm4DataGridViewTextBoxColumn
        '
        Me.IxCm4DataGridViewTextBoxColumn.DataPropertyName = "Ix cm4"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.IxCm4DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.IxCm4DataGridViewTextBoxColumn.HeaderText = "Ix cm4"
        Me.IxCm4DataGridViewTextBoxColumn.Name = "IxCm4DataGridViewTextBoxColumn"
        Me.IxCm4DataGridViewTextBoxColumn.ReadOnly = True
        Me.IxCm4DataGridViewTextBoxColumn.Width = 80
        '
        'RxCmDataGridViewTextBoxColumn
        '
        Me.RxCmDataGridViewTextBoxColumn.DataPropertyName = "rx cm"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.RxCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.RxCmDataGridViewTextBoxColumn.HeaderText = "rx cm"
        Me.RxCmDataGridViewTextBoxColumn.Name = "RxCmDataGridViewTextBoxColumn"
        Me.RxCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.RxCmDataGridViewTextBoxColumn.Width = 70
        '
        'IyCm4DataGridViewTextBoxColumn
        '
        Me.IyCm4DataGridViewTextBoxColumn.DataPropertyName = "Iy cm4"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.IyCm4DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.IyCm4DataGridViewTextBoxColumn.HeaderText = "Iy cm4"
        Me.IyCm4DataGridViewTextBoxColumn.Name = "IyCm4DataGridViewTextBoxColumn"
        Me.IyCm4DataGridViewTextBoxColumn.ReadOnly = True
        Me.IyCm4DataGridViewTextBoxColumn.Width = 80
        '
        'ZyCm3DataGridViewTextBoxColumn
        '
        Me.ZyCm3DataGridViewTextBoxColumn.DataPropertyName = "Zy cm3"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.ZyCm3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.ZyCm3DataGridViewTextBoxColumn.HeaderText = "Zy cm3"
        Me.ZyCm3DataGridViewTextBoxColumn.Name = "ZyCm3DataGridViewTextBoxColumn"
        Me.ZyCm3DataGridViewTextBoxColumn.ReadOnly = True
        Me.ZyCm3DataGridViewTextBoxColumn.Width = 80
        '
        'SyCm3DataGridViewTextBoxColumn
        '
        Me.SyCm3DataGridViewTextBoxColumn.DataPropertyName = "Sy cm3"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.SyCm3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.SyCm3DataGridViewTextBoxColumn.HeaderText = "Sy cm3"
        Me.SyCm3DataGridViewTextBoxColumn.Name = "SyCm3DataGridViewTextBoxColumn"
        Me.SyCm3DataGridViewTextBoxColumn.ReadOnly = True
        Me.SyCm3DataGridViewTextBoxColumn.Width = 80
        '
        'RyCmDataGridViewTextBoxColumn
        '
        Me.RyCmDataGridViewTextBoxColumn.DataPropertyName = "ry cm"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.RyCmDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.RyCmDataGridViewTextBoxColumn.HeaderText = "ry cm"
        Me.RyCmDataGridViewTextBoxColumn.Name = "RyCmDataGridViewTextBoxColumn"
        Me.RyCmDataGridViewTextBoxColumn.ReadOnly = True
        Me.RyCmDataGridViewTextBoxColumn.Width = 70
        '
        'JCm4DataGridViewTextBoxColumn
        '
        Me.JCm4DataGridViewTextBoxColumn.DataPropertyName = "J cm4"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.JCm4DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.JCm4DataGridViewTextBoxColumn.HeaderText = "J cm4"
        Me.JCm4DataGridViewTextBoxColumn.Name = "JCm4DataGridViewTextBoxColumn"
        Me.JCm4DataGridViewTextBoxColumn.ReadOnly = True
        Me.JCm4DataGridViewTextBoxColumn.Width = 70
        '
        'CwCm6DataGridViewTextBoxColumn
        '
        Me.CwCm6DataGridViewTextBoxColumn.DataPropertyName = "Cw cm6"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.CwCm6DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.CwCm6DataGridViewTextBoxColumn.HeaderText = "Ca cm6"
        Me.CwCm6DataGridViewTextBoxColumn.Name = "CwCm6DataGridViewTextBoxColumn"
        Me.CwCm6DataGridViewTextBoxColumn.ReadOnly = True
        Me.CwCm6DataGridViewTextBoxColumn.Width = 80
        '
        'IRBindingSource
        '
        Me.IRBindingSource.DataMember = "IR"
        Me.IRBindingSource.DataSource = Me.IRDataSet2
        '
        'IRDataSet2
        '
        Me.IRDataSet2.DataSetName = "IRDataSet2"
        Me.IRDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblEscogePerfil
        '
        Me.lblEscogePerfil.BackColor = System.Drawing.Color.Green
        Me.lblEscogePerfil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEscogePerfil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEscogePerfil.ForeColor = System.Drawing.Color.White
        Me.lblEscogePerfil.Location = New System.Drawing.Point(450, 464)
        Me.lblEscogePerfil.Name = "lblEscogePerfil"
        Me.lblEscogePerfil.Size = New System.Drawing.Size(113, 69)
        Me.lblEscogePerfil.TabIndex = 2
        Me.lblEscogePerfil.Text = "Escoge la Especificación con la que quieres trabajar"
        Me.lblEscogePerfil.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCalculaResistencia
        '
        Me.btnCalculaResistencia.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCalculaResistencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculaResistencia.ForeColor = System.Drawing.Color.White
        Me.btnCalculaResistencia.Location = New System.Drawing.Point(483, 609)
        Me.btnCalculaResistencia.Name = "btnCalculaResistencia"
        Me.btnCalculaResistencia.Size = New System.Drawing.Size(136, 46)
        Me.btnCalculaResistencia.TabIndex = 3
        Me.btnCalculaResistencia.Text = "Calcula Resistencia a Flexión"
        Me.btnCalculaResistencia.UseVisualStyleBackColor = False
        Me.btnCalculaResistencia.Visible = False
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
        Me.grbSeccion.Location = New System.Drawing.Point(5, 6)
        Me.grbSeccion.Margin = New System.Windows.Forms.Padding(4)
        Me.grbSeccion.Name = "grbSeccion"
        Me.grbSeccion.Padding = New System.Windows.Forms.Padding(4)
        Me.grbSeccion.Size = New System.Drawing.Size(181, 295)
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
        Me.lblSy2.Location = New System.Drawing.Point(136, 203)
        Me.lblSy2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSy2.Name = "lblSy2"
        Me.lblSy2.Size = New System.Drawing.Size(35, 21)
        Me.lblSy2.TabIndex = 49
        Me.lblSy2.Text = "cm3"
        Me.lblSy2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSx2
        '
        Me.lblSx2.BackColor = System.Drawing.Color.White
        Me.lblSx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSx2.ForeColor = System.Drawing.Color.Black
        Me.lblSx2.Location = New System.Drawing.Point(136, 123)
        Me.lblSx2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSx2.Name = "lblSx2"
        Me.lblSx2.Size = New System.Drawing.Size(35, 21)
        Me.lblSx2.TabIndex = 46
        Me.lblSx2.Text = "cm3"
        Me.lblSx2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSx
        '
        Me.lblSx.BackColor = System.Drawing.Color.White
        Me.lblSx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSx.ForeColor = System.Drawing.Color.Black
        Me.lblSx.Location = New System.Drawing.Point(47, 123)
        Me.lblSx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSx.Name = "lblSx"
        Me.lblSx.Size = New System.Drawing.Size(90, 21)
        Me.lblSx.TabIndex = 45
        Me.lblSx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSy
        '
        Me.lblSy.BackColor = System.Drawing.Color.White
        Me.lblSy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSy.ForeColor = System.Drawing.Color.Black
        Me.lblSy.Location = New System.Drawing.Point(47, 203)
        Me.lblSy.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSy.Name = "lblSy"
        Me.lblSy.Size = New System.Drawing.Size(90, 21)
        Me.lblSy.TabIndex = 48
        Me.lblSy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSy1
        '
        Me.lblSy1.BackColor = System.Drawing.Color.White
        Me.lblSy1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSy1.ForeColor = System.Drawing.Color.Black
        Me.lblSy1.Location = New System.Drawing.Point(8, 203)
        Me.lblSy1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSy1.Name = "lblSy1"
        Me.lblSy1.Size = New System.Drawing.Size(40, 21)
        Me.lblSy1.TabIndex = 47
        Me.lblSy1.Text = "Sy"
        Me.lblSy1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSx1
        '
        Me.lblSx1.BackColor = System.Drawing.Color.White
        Me.lblSx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSx1.ForeColor = System.Drawing.Color.Black
        Me.lblSx1.Location = New System.Drawing.Point(8, 123)
        Me.lblSx1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSx1.Name = "lblSx1"
        Me.lblSx1.Size = New System.Drawing.Size(40, 21)
        Me.lblSx1.TabIndex = 44
        Me.lblSx1.Text = "Sx"
        Me.lblSx1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJ2
        '
        Me.lblJ2.BackColor = System.Drawing.Color.White
        Me.lblJ2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJ2.ForeColor = System.Drawing.Color.Black
        Me.lblJ2.Location = New System.Drawing.Point(136, 263)
        Me.lblJ2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblJ2.Name = "lblJ2"
        Me.lblJ2.Size = New System.Drawing.Size(35, 21)
        Me.lblJ2.TabIndex = 43
        Me.lblJ2.Text = "cm4"
        Me.lblJ2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJ
        '
        Me.lblJ.BackColor = System.Drawing.Color.White
        Me.lblJ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJ.ForeColor = System.Drawing.Color.Black
        Me.lblJ.Location = New System.Drawing.Point(47, 263)
        Me.lblJ.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblJ.Name = "lblJ"
        Me.lblJ.Size = New System.Drawing.Size(90, 21)
        Me.lblJ.TabIndex = 42
        Me.lblJ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblJ1
        '
        Me.lblJ1.BackColor = System.Drawing.Color.White
        Me.lblJ1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJ1.ForeColor = System.Drawing.Color.Black
        Me.lblJ1.Location = New System.Drawing.Point(8, 263)
        Me.lblJ1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblJ1.Name = "lblJ1"
        Me.lblJ1.Size = New System.Drawing.Size(40, 21)
        Me.lblJ1.TabIndex = 41
        Me.lblJ1.Text = "J"
        Me.lblJ1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCa2
        '
        Me.lblCa2.BackColor = System.Drawing.Color.White
        Me.lblCa2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCa2.ForeColor = System.Drawing.Color.Black
        Me.lblCa2.Location = New System.Drawing.Point(136, 243)
        Me.lblCa2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCa2.Name = "lblCa2"
        Me.lblCa2.Size = New System.Drawing.Size(35, 21)
        Me.lblCa2.TabIndex = 40
        Me.lblCa2.Text = "cm6"
        Me.lblCa2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCa
        '
        Me.lblCa.BackColor = System.Drawing.Color.White
        Me.lblCa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCa.ForeColor = System.Drawing.Color.Black
        Me.lblCa.Location = New System.Drawing.Point(47, 243)
        Me.lblCa.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCa.Name = "lblCa"
        Me.lblCa.Size = New System.Drawing.Size(90, 21)
        Me.lblCa.TabIndex = 39
        Me.lblCa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCa1
        '
        Me.lblCa1.BackColor = System.Drawing.Color.White
        Me.lblCa1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCa1.ForeColor = System.Drawing.Color.Black
        Me.lblCa1.Location = New System.Drawing.Point(8, 243)
        Me.lblCa1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCa1.Name = "lblCa1"
        Me.lblCa1.Size = New System.Drawing.Size(40, 21)
        Me.lblCa1.TabIndex = 38
        Me.lblCa1.Text = "Ca"
        Me.lblCa1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblry2
        '
        Me.lblry2.BackColor = System.Drawing.Color.White
        Me.lblry2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblry2.ForeColor = System.Drawing.Color.Black
        Me.lblry2.Location = New System.Drawing.Point(136, 223)
        Me.lblry2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblry2.Name = "lblry2"
        Me.lblry2.Size = New System.Drawing.Size(35, 21)
        Me.lblry2.TabIndex = 37
        Me.lblry2.Text = "cm"
        Me.lblry2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblry
        '
        Me.lblry.BackColor = System.Drawing.Color.White
        Me.lblry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblry.ForeColor = System.Drawing.Color.Black
        Me.lblry.Location = New System.Drawing.Point(47, 223)
        Me.lblry.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblry.Name = "lblry"
        Me.lblry.Size = New System.Drawing.Size(90, 21)
        Me.lblry.TabIndex = 36
        Me.lblry.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblry1
        '
        Me.lblry1.BackColor = System.Drawing.Color.White
        Me.lblry1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblry1.ForeColor = System.Drawing.Color.Black
        Me.lblry1.Location = New System.Drawing.Point(8, 223)
        Me.lblry1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblry1.Name = "lblry1"
        Me.lblry1.Size = New System.Drawing.Size(40, 21)
        Me.lblry1.TabIndex = 35
        Me.lblry1.Text = "ry"
        Me.lblry1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZy2
        '
        Me.lblZy2.BackColor = System.Drawing.Color.White
        Me.lblZy2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZy2.ForeColor = System.Drawing.Color.Black
        Me.lblZy2.Location = New System.Drawing.Point(136, 183)
        Me.lblZy2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblZy2.Name = "lblZy2"
        Me.lblZy2.Size = New System.Drawing.Size(35, 21)
        Me.lblZy2.TabIndex = 34
        Me.lblZy2.Text = "cm3"
        Me.lblZy2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZy
        '
        Me.lblZy.BackColor = System.Drawing.Color.White
        Me.lblZy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZy.ForeColor = System.Drawing.Color.Black
        Me.lblZy.Location = New System.Drawing.Point(47, 183)
        Me.lblZy.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblZy.Name = "lblZy"
        Me.lblZy.Size = New System.Drawing.Size(90, 21)
        Me.lblZy.TabIndex = 33
        Me.lblZy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZy1
        '
        Me.lblZy1.BackColor = System.Drawing.Color.White
        Me.lblZy1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZy1.ForeColor = System.Drawing.Color.Black
        Me.lblZy1.Location = New System.Drawing.Point(8, 183)
        Me.lblZy1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblZy1.Name = "lblZy1"
        Me.lblZy1.Size = New System.Drawing.Size(40, 21)
        Me.lblZy1.TabIndex = 32
        Me.lblZy1.Text = "Zy"
        Me.lblZy1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIy2
        '
        Me.lblIy2.BackColor = System.Drawing.Color.White
        Me.lblIy2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIy2.ForeColor = System.Drawing.Color.Black
        Me.lblIy2.Location = New System.Drawing.Point(136, 163)
        Me.lblIy2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblIy2.Name = "lblIy2"
        Me.lblIy2.Size = New System.Drawing.Size(35, 21)
        Me.lblIy2.TabIndex = 31
        Me.lblIy2.Text = "cm4"
        Me.lblIy2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIy
        '
        Me.lblIy.BackColor = System.Drawing.Color.White
        Me.lblIy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIy.ForeColor = System.Drawing.Color.Black
        Me.lblIy.Location = New System.Drawing.Point(47, 163)
        Me.lblIy.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblIy.Name = "lblIy"
        Me.lblIy.Size = New System.Drawing.Size(90, 21)
        Me.lblIy.TabIndex = 30
        Me.lblIy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblIy1
        '
        Me.lblIy1.BackColor = System.Drawing.Color.White
        Me.lblIy1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIy1.ForeColor = System.Drawing.Color.Black
        Me.lblIy1.Location = New System.Drawing.Point(8, 163)
        Me.lblIy1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblIy1.Name = "lblIy1"
        Me.lblIy1.Size = New System.Drawing.Size(40, 21)
        Me.lblIy1.TabIndex = 29
        Me.lblIy1.Text = "Iy"
        Me.lblIy1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblrx2
        '
        Me.lblrx2.BackColor = System.Drawing.Color.White
        Me.lblrx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrx2.ForeColor = System.Drawing.Color.Black
        Me.lblrx2.Location = New System.Drawing.Point(136, 143)
        Me.lblrx2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblrx2.Name = "lblrx2"
        Me.lblrx2.Size = New System.Drawing.Size(35, 21)
        Me.lblrx2.TabIndex = 28
        Me.lblrx2.Text = "cm"
        Me.lblrx2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblrx
        '
        Me.lblrx.BackColor = System.Drawing.Color.White
        Me.lblrx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrx.ForeColor = System.Drawing.Color.Black
        Me.lblrx.Location = New System.Drawing.Point(47, 143)
        Me.lblrx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblrx.Name = "lblrx"
        Me.lblrx.Size = New System.Drawing.Size(90, 21)
        Me.lblrx.TabIndex = 27
        Me.lblrx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblrx1
        '
        Me.lblrx1.BackColor = System.Drawing.Color.White
        Me.lblrx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblrx1.ForeColor = System.Drawing.Color.Black
        Me.lblrx1.Location = New System.Drawing.Point(8, 143)
        Me.lblrx1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblrx1.Name = "lblrx1"
        Me.lblrx1.Size = New System.Drawing.Size(40, 21)
        Me.lblrx1.TabIndex = 26
        Me.lblrx1.Text = "rx"
        Me.lblrx1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZx2
        '
        Me.lblZx2.BackColor = System.Drawing.Color.White
        Me.lblZx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZx2.ForeColor = System.Drawing.Color.Black
        Me.lblZx2.Location = New System.Drawing.Point(136, 103)
        Me.lblZx2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblZx2.Name = "lblZx2"
        Me.lblZx2.Size = New System.Drawing.Size(35, 21)
        Me.lblZx2.TabIndex = 25
        Me.lblZx2.Text = "cm3"
        Me.lblZx2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZx
        '
        Me.lblZx.BackColor = System.Drawing.Color.White
        Me.lblZx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZx.ForeColor = System.Drawing.Color.Black
        Me.lblZx.Location = New System.Drawing.Point(47, 103)
        Me.lblZx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblZx.Name = "lblZx"
        Me.lblZx.Size = New System.Drawing.Size(90, 21)
        Me.lblZx.TabIndex = 24
        Me.lblZx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZx1
        '
        Me.lblZx1.BackColor = System.Drawing.Color.White
        Me.lblZx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZx1.ForeColor = System.Drawing.Color.Black
        Me.lblZx1.Location = New System.Drawing.Point(8, 103)
        Me.lblZx1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblZx1.Name = "lblZx1"
        Me.lblZx1.Size = New System.Drawing.Size(40, 21)
        Me.lblZx1.TabIndex = 23
        Me.lblZx1.Text = "Zx"
        Me.lblZx1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIx2
        '
        Me.lblIx2.BackColor = System.Drawing.Color.White
        Me.lblIx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIx2.ForeColor = System.Drawing.Color.Black
        Me.lblIx2.Location = New System.Drawing.Point(136, 83)
        Me.lblIx2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblIx2.Name = "lblIx2"
        Me.lblIx2.Size = New System.Drawing.Size(35, 21)
        Me.lblIx2.TabIndex = 22
        Me.lblIx2.Text = "cm4"
        Me.lblIx2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIx
        '
        Me.lblIx.BackColor = System.Drawing.Color.White
        Me.lblIx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIx.ForeColor = System.Drawing.Color.Black
        Me.lblIx.Location = New System.Drawing.Point(47, 83)
        Me.lblIx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblIx.Name = "lblIx"
        Me.lblIx.Size = New System.Drawing.Size(90, 21)
        Me.lblIx.TabIndex = 21
        Me.lblIx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblIx1
        '
        Me.lblIx1.BackColor = System.Drawing.Color.White
        Me.lblIx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIx1.ForeColor = System.Drawing.Color.Black
        Me.lblIx1.Location = New System.Drawing.Point(8, 83)
        Me.lblIx1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblIx1.Name = "lblIx1"
        Me.lblIx1.Size = New System.Drawing.Size(40, 21)
        Me.lblIx1.TabIndex = 20
        Me.lblIx1.Text = "Ix"
        Me.lblIx1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblArea2
        '
        Me.lblArea2.BackColor = System.Drawing.Color.White
        Me.lblArea2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblArea2.ForeColor = System.Drawing.Color.Black
        Me.lblArea2.Location = New System.Drawing.Point(136, 63)
        Me.lblArea2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblArea2.Name = "lblArea2"
        Me.lblArea2.Size = New System.Drawing.Size(35, 21)
        Me.lblArea2.TabIndex = 19
        Me.lblArea2.Text = "cm2"
        Me.lblArea2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblArea
        '
        Me.lblArea.BackColor = System.Drawing.Color.White
        Me.lblArea.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblArea.ForeColor = System.Drawing.Color.Black
        Me.lblArea.Location = New System.Drawing.Point(47, 63)
        Me.lblArea.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblArea.Name = "lblArea"
        Me.lblArea.Size = New System.Drawing.Size(90, 21)
        Me.lblArea.TabIndex = 18
        Me.lblArea.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArea1
        '
        Me.lblArea1.BackColor = System.Drawing.Color.White
        Me.lblArea1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblArea1.ForeColor = System.Drawing.Color.Black
        Me.lblArea1.Location = New System.Drawing.Point(8, 63)
        Me.lblArea1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblArea1.Name = "lblArea1"
        Me.lblArea1.Size = New System.Drawing.Size(40, 21)
        Me.lblArea1.TabIndex = 17
        Me.lblArea1.Text = "Area"
        Me.lblArea1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPeso2
        '
        Me.lblPeso2.BackColor = System.Drawing.Color.White
        Me.lblPeso2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeso2.ForeColor = System.Drawing.Color.Black
        Me.lblPeso2.Location = New System.Drawing.Point(136, 43)
        Me.lblPeso2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPeso2.Name = "lblPeso2"
        Me.lblPeso2.Size = New System.Drawing.Size(35, 21)
        Me.lblPeso2.TabIndex = 16
        Me.lblPeso2.Text = "kg"
        Me.lblPeso2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPeso
        '
        Me.lblPeso.BackColor = System.Drawing.Color.White
        Me.lblPeso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeso.ForeColor = System.Drawing.Color.Black
        Me.lblPeso.Location = New System.Drawing.Point(47, 43)
        Me.lblPeso.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPeso.Name = "lblPeso"
        Me.lblPeso.Size = New System.Drawing.Size(90, 21)
        Me.lblPeso.TabIndex = 15
        Me.lblPeso.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPeso1
        '
        Me.lblPeso1.BackColor = System.Drawing.Color.White
        Me.lblPeso1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPeso1.ForeColor = System.Drawing.Color.Black
        Me.lblPeso1.Location = New System.Drawing.Point(8, 43)
        Me.lblPeso1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPeso1.Name = "lblPeso1"
        Me.lblPeso1.Size = New System.Drawing.Size(40, 21)
        Me.lblPeso1.TabIndex = 14
        Me.lblPeso1.Text = "Peso"
        Me.lblPeso1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNombre
        '
        Me.lblNombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNombre.ForeColor = System.Drawing.Color.Black
        Me.lblNombre.Location = New System.Drawing.Point(8, 20)
        Me.lblNombre.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(163, 24)
        Me.lblNombre.TabIndex = 13
        Me.lblNombre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAcero
        '
        Me.lblAcero.BackColor = System.Drawing.Color.White
        Me.lblAcero.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAcero.Location = New System.Drawing.Point(224, 291)
        Me.lblAcero.Name = "lblAcero"
        Me.lblAcero.Size = New System.Drawing.Size(171, 21)
        Me.lblAcero.TabIndex = 22
        Me.lblAcero.Text = "Acero A992   y   A572 Gr 50"
        Me.lblAcero.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbxSeccion
        '
        Me.pbxSeccion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxSeccion.Image = CType(resources.GetObject("pbxSeccion.Image"), System.Drawing.Image)
        Me.pbxSeccion.Location = New System.Drawing.Point(13, 364)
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
        Me.lblb2.Location = New System.Drawing.Point(115, 21)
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
        Me.lblb.ForeColor = System.Drawing.Color.Black
        Me.lblb.Location = New System.Drawing.Point(49, 21)
        Me.lblb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblb.Name = "lblb"
        Me.lblb.Size = New System.Drawing.Size(66, 24)
        Me.lblb.TabIndex = 54
        Me.lblb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblb1
        '
        Me.lblb1.BackColor = System.Drawing.Color.White
        Me.lblb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblb1.ForeColor = System.Drawing.Color.Black
        Me.lblb1.Location = New System.Drawing.Point(6, 21)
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
        Me.lbltp2.ForeColor = System.Drawing.Color.Black
        Me.lbltp2.Location = New System.Drawing.Point(115, 45)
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
        Me.lbltp.ForeColor = System.Drawing.Color.Black
        Me.lbltp.Location = New System.Drawing.Point(49, 45)
        Me.lbltp.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltp.Name = "lbltp"
        Me.lbltp.Size = New System.Drawing.Size(66, 24)
        Me.lbltp.TabIndex = 57
        Me.lbltp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltp1
        '
        Me.lbltp1.BackColor = System.Drawing.Color.White
        Me.lbltp1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltp1.ForeColor = System.Drawing.Color.Black
        Me.lbltp1.Location = New System.Drawing.Point(6, 45)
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
        Me.lblta2.ForeColor = System.Drawing.Color.Black
        Me.lblta2.Location = New System.Drawing.Point(115, 93)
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
        Me.lblta.ForeColor = System.Drawing.Color.Black
        Me.lblta.Location = New System.Drawing.Point(49, 93)
        Me.lblta.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblta.Name = "lblta"
        Me.lblta.Size = New System.Drawing.Size(66, 24)
        Me.lblta.TabIndex = 63
        Me.lblta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblta1
        '
        Me.lblta1.BackColor = System.Drawing.Color.White
        Me.lblta1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblta1.ForeColor = System.Drawing.Color.Black
        Me.lblta1.Location = New System.Drawing.Point(6, 93)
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
        Me.lbld2.ForeColor = System.Drawing.Color.Black
        Me.lbld2.Location = New System.Drawing.Point(115, 69)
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
        Me.lbld.ForeColor = System.Drawing.Color.Black
        Me.lbld.Location = New System.Drawing.Point(49, 69)
        Me.lbld.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbld.Name = "lbld"
        Me.lbld.Size = New System.Drawing.Size(66, 24)
        Me.lbld.TabIndex = 60
        Me.lbld.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbld1
        '
        Me.lbld1.BackColor = System.Drawing.Color.White
        Me.lbld1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbld1.ForeColor = System.Drawing.Color.Black
        Me.lbld1.Location = New System.Drawing.Point(6, 69)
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
        Me.grbMedidas.ForeColor = System.Drawing.Color.White
        Me.grbMedidas.Location = New System.Drawing.Point(9, 531)
        Me.grbMedidas.Name = "grbMedidas"
        Me.grbMedidas.Size = New System.Drawing.Size(162, 124)
        Me.grbMedidas.TabIndex = 65
        Me.grbMedidas.TabStop = False
        Me.grbMedidas.Text = "Dimensiones"
        Me.grbMedidas.Visible = False
        '
        'pbxEjemplo
        '
        Me.pbxEjemplo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxEjemplo.Image = CType(resources.GetObject("pbxEjemplo.Image"), System.Drawing.Image)
        Me.pbxEjemplo.Location = New System.Drawing.Point(654, 385)
        Me.pbxEjemplo.Name = "pbxEjemplo"
        Me.pbxEjemplo.Size = New System.Drawing.Size(422, 274)
        Me.pbxEjemplo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxEjemplo.TabIndex = 69
        Me.pbxEjemplo.TabStop = False
        '
        'lblMLat
        '
        Me.lblMLat.BackColor = System.Drawing.Color.White
        Me.lblMLat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMLat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMLat.Location = New System.Drawing.Point(185, 490)
        Me.lblMLat.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMLat.Name = "lblMLat"
        Me.lblMLat.Size = New System.Drawing.Size(130, 21)
        Me.lblMLat.TabIndex = 73
        Me.lblMLat.Text = "Mr Pandeo Lateral ="
        Me.lblMLat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMLat.Visible = False
        '
        'lblMLoc
        '
        Me.lblMLoc.BackColor = System.Drawing.Color.White
        Me.lblMLoc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMLoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMLoc.Location = New System.Drawing.Point(185, 573)
        Me.lblMLoc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMLoc.Name = "lblMLoc"
        Me.lblMLoc.Size = New System.Drawing.Size(130, 21)
        Me.lblMLoc.TabIndex = 76
        Me.lblMLoc.Text = "Mr Pandeo Local ="
        Me.lblMLoc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMLoc.Visible = False
        '
        'lbltxtMLoc
        '
        Me.lbltxtMLoc.BackColor = System.Drawing.Color.White
        Me.lbltxtMLoc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltxtMLoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltxtMLoc.Location = New System.Drawing.Point(317, 562)
        Me.lbltxtMLoc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltxtMLoc.Name = "lbltxtMLoc"
        Me.lbltxtMLoc.Size = New System.Drawing.Size(68, 21)
        Me.lbltxtMLoc.TabIndex = 77
        Me.lbltxtMLoc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbltxtMLoc.Visible = False
        '
        'lblcmMLoc
        '
        Me.lblcmMLoc.BackColor = System.Drawing.Color.White
        Me.lblcmMLoc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMLoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMLoc.Location = New System.Drawing.Point(387, 562)
        Me.lblcmMLoc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMLoc.Name = "lblcmMLoc"
        Me.lblcmMLoc.Size = New System.Drawing.Size(49, 21)
        Me.lblcmMLoc.TabIndex = 78
        Me.lblcmMLoc.Text = "Ton-m"
        Me.lblcmMLoc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMLoc.Visible = False
        '
        'lblLateral
        '
        Me.lblLateral.BackColor = System.Drawing.Color.Olive
        Me.lblLateral.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLateral.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLateral.ForeColor = System.Drawing.Color.White
        Me.lblLateral.Location = New System.Drawing.Point(184, 457)
        Me.lblLateral.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLateral.Name = "lblLateral"
        Me.lblLateral.Size = New System.Drawing.Size(250, 21)
        Me.lblLateral.TabIndex = 80
        Me.lblLateral.Text = "Resistencia a flexión por pandeo lateral"
        Me.lblLateral.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLateral.Visible = False
        '
        'lblLocal
        '
        Me.lblLocal.BackColor = System.Drawing.Color.Olive
        Me.lblLocal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLocal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocal.ForeColor = System.Drawing.Color.White
        Me.lblLocal.Location = New System.Drawing.Point(184, 536)
        Me.lblLocal.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLocal.Name = "lblLocal"
        Me.lblLocal.Size = New System.Drawing.Size(252, 21)
        Me.lblLocal.TabIndex = 81
        Me.lblLocal.Text = "Resistencia a flexión por pandeo local"
        Me.lblLocal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLocal.Visible = False
        '
        'lblMr
        '
        Me.lblMr.BackColor = System.Drawing.Color.White
        Me.lblMr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMr.Location = New System.Drawing.Point(300, 625)
        Me.lblMr.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMr.Name = "lblMr"
        Me.lblMr.Size = New System.Drawing.Size(43, 21)
        Me.lblMr.TabIndex = 83
        Me.lblMr.Text = "Mr ="
        Me.lblMr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMr.Visible = False
        '
        'lblLb
        '
        Me.lblLb.BackColor = System.Drawing.Color.White
        Me.lblLb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLb.Location = New System.Drawing.Point(292, 348)
        Me.lblLb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLb.Name = "lblLb"
        Me.lblLb.Size = New System.Drawing.Size(43, 21)
        Me.lblLb.TabIndex = 86
        Me.lblLb.Text = "Lb ="
        Me.lblLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLb.Visible = False
        '
        'lblcmLb
        '
        Me.lblcmLb.BackColor = System.Drawing.Color.White
        Me.lblcmLb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmLb.Location = New System.Drawing.Point(389, 348)
        Me.lblcmLb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmLb.Name = "lblcmLb"
        Me.lblcmLb.Size = New System.Drawing.Size(30, 21)
        Me.lblcmLb.TabIndex = 89
        Me.lblcmLb.Text = "cm"
        Me.lblcmLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmLb.Visible = False
        '
        'lblMmax
        '
        Me.lblMmax.BackColor = System.Drawing.Color.White
        Me.lblMmax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMmax.Location = New System.Drawing.Point(745, 298)
        Me.lblMmax.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMmax.Name = "lblMmax"
        Me.lblMmax.Size = New System.Drawing.Size(54, 21)
        Me.lblMmax.TabIndex = 90
        Me.lblMmax.Text = "Mmax ="
        Me.lblMmax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMmax.Visible = False
        '
        'lblcmMmax
        '
        Me.lblcmMmax.BackColor = System.Drawing.Color.White
        Me.lblcmMmax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMmax.Location = New System.Drawing.Point(854, 288)
        Me.lblcmMmax.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMmax.Name = "lblcmMmax"
        Me.lblcmMmax.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMmax.TabIndex = 92
        Me.lblcmMmax.Text = "Ton-m"
        Me.lblcmMmax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMmax.Visible = False
        '
        'lblMb
        '
        Me.lblMb.BackColor = System.Drawing.Color.White
        Me.lblMb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMb.Location = New System.Drawing.Point(745, 345)
        Me.lblMb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMb.Name = "lblMb"
        Me.lblMb.Size = New System.Drawing.Size(54, 21)
        Me.lblMb.TabIndex = 93
        Me.lblMb.Text = "MB ="
        Me.lblMb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMb.Visible = False
        '
        'lblcmMb
        '
        Me.lblcmMb.BackColor = System.Drawing.Color.White
        Me.lblcmMb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMb.Location = New System.Drawing.Point(854, 335)
        Me.lblcmMb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMb.Name = "lblcmMb"
        Me.lblcmMb.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMb.TabIndex = 95
        Me.lblcmMb.Text = "Ton-m"
        Me.lblcmMb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMb.Visible = False
        '
        'lblMc
        '
        Me.lblMc.BackColor = System.Drawing.Color.White
        Me.lblMc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMc.Location = New System.Drawing.Point(933, 344)
        Me.lblMc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMc.Name = "lblMc"
        Me.lblMc.Size = New System.Drawing.Size(40, 24)
        Me.lblMc.TabIndex = 96
        Me.lblMc.Text = "MC ="
        Me.lblMc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMc.Visible = False
        '
        'lblcmMc
        '
        Me.lblcmMc.BackColor = System.Drawing.Color.White
        Me.lblcmMc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMc.Location = New System.Drawing.Point(1028, 334)
        Me.lblcmMc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMc.Name = "lblcmMc"
        Me.lblcmMc.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMc.TabIndex = 98
        Me.lblcmMc.Text = "Ton-m"
        Me.lblcmMc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMc.Visible = False
        '
        'lblMa
        '
        Me.lblMa.BackColor = System.Drawing.Color.White
        Me.lblMa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMa.Location = New System.Drawing.Point(933, 296)
        Me.lblMa.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMa.Name = "lblMa"
        Me.lblMa.Size = New System.Drawing.Size(40, 24)
        Me.lblMa.TabIndex = 99
        Me.lblMa.Text = "MA ="
        Me.lblMa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMa.Visible = False
        '
        'lblcmMa
        '
        Me.lblcmMa.BackColor = System.Drawing.Color.White
        Me.lblcmMa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMa.Location = New System.Drawing.Point(1029, 287)
        Me.lblcmMa.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMa.Name = "lblcmMa"
        Me.lblcmMa.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMa.TabIndex = 101
        Me.lblcmMa.Text = "Ton-m"
        Me.lblcmMa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMa.Visible = False
        '
        'lblAnotaDatos
        '
        Me.lblAnotaDatos.BackColor = System.Drawing.Color.Green
        Me.lblAnotaDatos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAnotaDatos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnotaDatos.ForeColor = System.Drawing.Color.White
        Me.lblAnotaDatos.Location = New System.Drawing.Point(18, 305)
        Me.lblAnotaDatos.Name = "lblAnotaDatos"
        Me.lblAnotaDatos.Size = New System.Drawing.Size(153, 53)
        Me.lblAnotaDatos.TabIndex = 102
        Me.lblAnotaDatos.Text = "Anota la longitud no arriostrada Lb y aprieta el botón de junto"
        Me.lblAnotaDatos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnotaDatos.Visible = False
        '
        'txtMa
        '
        Me.txtMa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMa.Location = New System.Drawing.Point(977, 287)
        Me.txtMa.Name = "txtMa"
        Me.txtMa.Size = New System.Drawing.Size(50, 21)
        Me.txtMa.TabIndex = 2
        Me.txtMa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMa.Visible = False
        '
        'txtMc
        '
        Me.txtMc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMc.Location = New System.Drawing.Point(977, 334)
        Me.txtMc.Name = "txtMc"
        Me.txtMc.Size = New System.Drawing.Size(50, 21)
        Me.txtMc.TabIndex = 4
        Me.txtMc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMc.Visible = False
        '
        'txtMmax
        '
        Me.txtMmax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMmax.Location = New System.Drawing.Point(802, 288)
        Me.txtMmax.Name = "txtMmax"
        Me.txtMmax.Size = New System.Drawing.Size(50, 21)
        Me.txtMmax.TabIndex = 1
        Me.txtMmax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMmax.Visible = False
        '
        'txtMb
        '
        Me.txtMb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMb.Location = New System.Drawing.Point(802, 335)
        Me.txtMb.Name = "txtMb"
        Me.txtMb.Size = New System.Drawing.Size(50, 21)
        Me.txtMb.TabIndex = 3
        Me.txtMb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMb.Visible = False
        '
        'txtLb
        '
        Me.txtLb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLb.Location = New System.Drawing.Point(338, 348)
        Me.txtLb.Name = "txtLb"
        Me.txtLb.Size = New System.Drawing.Size(50, 21)
        Me.txtLb.TabIndex = 5
        Me.txtLb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLb.Visible = False
        '
        'btnGuardaCb
        '
        Me.btnGuardaCb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnGuardaCb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGuardaCb.ForeColor = System.Drawing.Color.White
        Me.btnGuardaCb.Location = New System.Drawing.Point(483, 338)
        Me.btnGuardaCb.Name = "btnGuardaCb"
        Me.btnGuardaCb.Size = New System.Drawing.Size(84, 34)
        Me.btnGuardaCb.TabIndex = 108
        Me.btnGuardaCb.Text = "Guarda Cb"
        Me.btnGuardaCb.UseVisualStyleBackColor = False
        Me.btnGuardaCb.Visible = False
        '
        'btnCalculaCb
        '
        Me.btnCalculaCb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCalculaCb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculaCb.ForeColor = System.Drawing.Color.White
        Me.btnCalculaCb.Location = New System.Drawing.Point(430, 294)
        Me.btnCalculaCb.Name = "btnCalculaCb"
        Me.btnCalculaCb.Size = New System.Drawing.Size(84, 34)
        Me.btnCalculaCb.TabIndex = 113
        Me.btnCalculaCb.Text = "Calcula Cb"
        Me.btnCalculaCb.UseVisualStyleBackColor = False
        Me.btnCalculaCb.Visible = False
        '
        'txtCb
        '
        Me.txtCb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCb.Location = New System.Drawing.Point(604, 345)
        Me.txtCb.Name = "txtCb"
        Me.txtCb.Size = New System.Drawing.Size(38, 21)
        Me.txtCb.TabIndex = 112
        Me.txtCb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCb.Visible = False
        '
        'pbxCb
        '
        Me.pbxCb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxCb.Image = CType(resources.GetObject("pbxCb.Image"), System.Drawing.Image)
        Me.pbxCb.Location = New System.Drawing.Point(517, 291)
        Me.pbxCb.Name = "pbxCb"
        Me.pbxCb.Size = New System.Drawing.Size(188, 41)
        Me.pbxCb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxCb.TabIndex = 111
        Me.pbxCb.TabStop = False
        Me.pbxCb.Visible = False
        '
        'lblTipoAlma
        '
        Me.lblTipoAlma.BackColor = System.Drawing.Color.White
        Me.lblTipoAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTipoAlma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoAlma.Location = New System.Drawing.Point(547, 554)
        Me.lblTipoAlma.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTipoAlma.Name = "lblTipoAlma"
        Me.lblTipoAlma.Size = New System.Drawing.Size(92, 22)
        Me.lblTipoAlma.TabIndex = 114
        Me.lblTipoAlma.Text = "Tipo de Alma"
        Me.lblTipoAlma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTipoAlma.Visible = False
        '
        'txtTipoAlma
        '
        Me.txtTipoAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTipoAlma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoAlma.Location = New System.Drawing.Point(547, 579)
        Me.txtTipoAlma.Name = "txtTipoAlma"
        Me.txtTipoAlma.Size = New System.Drawing.Size(92, 22)
        Me.txtTipoAlma.TabIndex = 115
        Me.txtTipoAlma.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTipoAlma.Visible = False
        '
        'btnLb
        '
        Me.btnLb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnLb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLb.ForeColor = System.Drawing.Color.White
        Me.btnLb.Location = New System.Drawing.Point(204, 342)
        Me.btnLb.Name = "btnLb"
        Me.btnLb.Size = New System.Drawing.Size(84, 34)
        Me.btnLb.TabIndex = 116
        Me.btnLb.Text = "Guarda Lb"
        Me.btnLb.UseVisualStyleBackColor = False
        Me.btnLb.Visible = False
        '
        'lblLetreroCb
        '
        Me.lblLetreroCb.BackColor = System.Drawing.Color.Green
        Me.lblLetreroCb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLetreroCb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetreroCb.ForeColor = System.Drawing.Color.White
        Me.lblLetreroCb.Location = New System.Drawing.Point(450, 381)
        Me.lblLetreroCb.Name = "lblLetreroCb"
        Me.lblLetreroCb.Size = New System.Drawing.Size(198, 66)
        Me.lblLetreroCb.TabIndex = 117
        Me.lblLetreroCb.Text = "Anota valor de Cb, o aprieta: ""Calcula Cb"" para anotar los momentos en Ton-m"
        Me.lblLetreroCb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLetreroCb.Visible = False
        '
        'lblFlexión
        '
        Me.lblFlexión.BackColor = System.Drawing.Color.Olive
        Me.lblFlexión.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFlexión.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFlexión.ForeColor = System.Drawing.Color.White
        Me.lblFlexión.Location = New System.Drawing.Point(184, 379)
        Me.lblFlexión.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFlexión.Name = "lblFlexión"
        Me.lblFlexión.Size = New System.Drawing.Size(250, 21)
        Me.lblFlexión.TabIndex = 124
        Me.lblFlexión.Text = "Resistencia a flexión por Fluencia"
        Me.lblFlexión.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFlexión.Visible = False
        '
        'lblMf
        '
        Me.lblMf.BackColor = System.Drawing.Color.White
        Me.lblMf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMf.Location = New System.Drawing.Point(184, 416)
        Me.lblMf.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMf.Name = "lblMf"
        Me.lblMf.Size = New System.Drawing.Size(125, 21)
        Me.lblMf.TabIndex = 121
        Me.lblMf.Text = "Mr Fluencia ="
        Me.lblMf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMf.Visible = False
        '
        'lblTipoPatin
        '
        Me.lblTipoPatin.BackColor = System.Drawing.Color.White
        Me.lblTipoPatin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTipoPatin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoPatin.Location = New System.Drawing.Point(452, 553)
        Me.lblTipoPatin.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTipoPatin.Name = "lblTipoPatin"
        Me.lblTipoPatin.Size = New System.Drawing.Size(92, 22)
        Me.lblTipoPatin.TabIndex = 125
        Me.lblTipoPatin.Text = "Tipo de Patín"
        Me.lblTipoPatin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTipoPatin.Visible = False
        '
        'txtTipoPatin
        '
        Me.txtTipoPatin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTipoPatin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoPatin.Location = New System.Drawing.Point(452, 578)
        Me.txtTipoPatin.Name = "txtTipoPatin"
        Me.txtTipoPatin.Size = New System.Drawing.Size(92, 22)
        Me.txtTipoPatin.TabIndex = 126
        Me.txtTipoPatin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTipoPatin.Visible = False
        '
        'lblCb
        '
        Me.lblCb.BackColor = System.Drawing.Color.White
        Me.lblCb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCb.Location = New System.Drawing.Point(574, 345)
        Me.lblCb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCb.Name = "lblCb"
        Me.lblCb.Size = New System.Drawing.Size(28, 21)
        Me.lblCb.TabIndex = 131
        Me.lblCb.Text = "Cb"
        Me.lblCb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCb.Visible = False
        '
        'txtLra
        '
        Me.txtLra.BackColor = System.Drawing.Color.White
        Me.txtLra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLra.Location = New System.Drawing.Point(1038, 255)
        Me.txtLra.Name = "txtLra"
        Me.txtLra.ReadOnly = True
        Me.txtLra.Size = New System.Drawing.Size(42, 21)
        Me.txtLra.TabIndex = 150
        Me.txtLra.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLra.Visible = False
        '
        'pbxLamra
        '
        Me.pbxLamra.BackColor = System.Drawing.Color.White
        Me.pbxLamra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLamra.Image = CType(resources.GetObject("pbxLamra.Image"), System.Drawing.Image)
        Me.pbxLamra.Location = New System.Drawing.Point(904, 249)
        Me.pbxLamra.Name = "pbxLamra"
        Me.pbxLamra.Size = New System.Drawing.Size(130, 32)
        Me.pbxLamra.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLamra.TabIndex = 149
        Me.pbxLamra.TabStop = False
        Me.pbxLamra.Visible = False
        '
        'txtLpa
        '
        Me.txtLpa.BackColor = System.Drawing.Color.White
        Me.txtLpa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLpa.Location = New System.Drawing.Point(857, 255)
        Me.txtLpa.Name = "txtLpa"
        Me.txtLpa.ReadOnly = True
        Me.txtLpa.Size = New System.Drawing.Size(40, 21)
        Me.txtLpa.TabIndex = 148
        Me.txtLpa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLpa.Visible = False
        '
        'pbxLampa
        '
        Me.pbxLampa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLampa.Image = CType(resources.GetObject("pbxLampa.Image"), System.Drawing.Image)
        Me.pbxLampa.Location = New System.Drawing.Point(724, 250)
        Me.pbxLampa.Name = "pbxLampa"
        Me.pbxLampa.Size = New System.Drawing.Size(125, 32)
        Me.pbxLampa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLampa.TabIndex = 147
        Me.pbxLampa.TabStop = False
        Me.pbxLampa.Visible = False
        '
        'txtLrp
        '
        Me.txtLrp.BackColor = System.Drawing.Color.White
        Me.txtLrp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLrp.Location = New System.Drawing.Point(678, 255)
        Me.txtLrp.Name = "txtLrp"
        Me.txtLrp.ReadOnly = True
        Me.txtLrp.Size = New System.Drawing.Size(40, 21)
        Me.txtLrp.TabIndex = 146
        Me.txtLrp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLrp.Visible = False
        '
        'pbxLamrp
        '
        Me.pbxLamrp.BackColor = System.Drawing.Color.White
        Me.pbxLamrp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLamrp.Image = CType(resources.GetObject("pbxLamrp.Image"), System.Drawing.Image)
        Me.pbxLamrp.Location = New System.Drawing.Point(545, 250)
        Me.pbxLamrp.Name = "pbxLamrp"
        Me.pbxLamrp.Size = New System.Drawing.Size(121, 32)
        Me.pbxLamrp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLamrp.TabIndex = 145
        Me.pbxLamrp.TabStop = False
        Me.pbxLamrp.Visible = False
        '
        'txtLpp
        '
        Me.txtLpp.BackColor = System.Drawing.Color.White
        Me.txtLpp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLpp.Location = New System.Drawing.Point(499, 255)
        Me.txtLpp.Name = "txtLpp"
        Me.txtLpp.ReadOnly = True
        Me.txtLpp.Size = New System.Drawing.Size(40, 21)
        Me.txtLpp.TabIndex = 144
        Me.txtLpp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLpp.Visible = False
        '
        'pbxLampp
        '
        Me.pbxLampp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLampp.Image = CType(resources.GetObject("pbxLampp.Image"), System.Drawing.Image)
        Me.pbxLampp.Location = New System.Drawing.Point(366, 250)
        Me.pbxLampp.Name = "pbxLampp"
        Me.pbxLampp.Size = New System.Drawing.Size(125, 32)
        Me.pbxLampp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLampp.TabIndex = 143
        Me.pbxLampp.TabStop = False
        Me.pbxLampp.Visible = False
        '
        'lblFy
        '
        Me.lblFy.BackColor = System.Drawing.Color.White
        Me.lblFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFy.Location = New System.Drawing.Point(224, 315)
        Me.lblFy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFy.Name = "lblFy"
        Me.lblFy.Size = New System.Drawing.Size(172, 24)
        Me.lblFy.TabIndex = 194
        Me.lblFy.Text = "Fy = 3,515 kg/cm2  (345 MPa)"
        Me.lblFy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltxtMfInt
        '
        Me.lbltxtMfInt.BackColor = System.Drawing.Color.White
        Me.lbltxtMfInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltxtMfInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltxtMfInt.Location = New System.Drawing.Point(315, 429)
        Me.lbltxtMfInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltxtMfInt.Name = "lbltxtMfInt"
        Me.lbltxtMfInt.Size = New System.Drawing.Size(68, 21)
        Me.lbltxtMfInt.TabIndex = 226
        Me.lbltxtMfInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbltxtMfInt.Visible = False
        '
        'lblcmMfInt
        '
        Me.lblcmMfInt.BackColor = System.Drawing.Color.White
        Me.lblcmMfInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMfInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMfInt.Location = New System.Drawing.Point(385, 429)
        Me.lblcmMfInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMfInt.Name = "lblcmMfInt"
        Me.lblcmMfInt.Size = New System.Drawing.Size(49, 21)
        Me.lblcmMfInt.TabIndex = 227
        Me.lblcmMfInt.Text = "kN-m"
        Me.lblcmMfInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMfInt.Visible = False
        '
        'lbltxtMf
        '
        Me.lbltxtMf.BackColor = System.Drawing.Color.White
        Me.lbltxtMf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltxtMf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltxtMf.Location = New System.Drawing.Point(315, 406)
        Me.lbltxtMf.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltxtMf.Name = "lbltxtMf"
        Me.lbltxtMf.Size = New System.Drawing.Size(68, 21)
        Me.lbltxtMf.TabIndex = 224
        Me.lbltxtMf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbltxtMf.Visible = False
        '
        'lblcmMf
        '
        Me.lblcmMf.BackColor = System.Drawing.Color.White
        Me.lblcmMf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMf.Location = New System.Drawing.Point(385, 406)
        Me.lblcmMf.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMf.Name = "lblcmMf"
        Me.lblcmMf.Size = New System.Drawing.Size(49, 21)
        Me.lblcmMf.TabIndex = 225
        Me.lblcmMf.Text = "Ton-m"
        Me.lblcmMf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMf.Visible = False
        '
        'lbltxtMLatInt
        '
        Me.lbltxtMLatInt.BackColor = System.Drawing.Color.White
        Me.lbltxtMLatInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltxtMLatInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltxtMLatInt.Location = New System.Drawing.Point(317, 507)
        Me.lbltxtMLatInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltxtMLatInt.Name = "lbltxtMLatInt"
        Me.lbltxtMLatInt.Size = New System.Drawing.Size(68, 21)
        Me.lbltxtMLatInt.TabIndex = 230
        Me.lbltxtMLatInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbltxtMLatInt.Visible = False
        '
        'lblcmMLatInt
        '
        Me.lblcmMLatInt.BackColor = System.Drawing.Color.White
        Me.lblcmMLatInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMLatInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMLatInt.Location = New System.Drawing.Point(387, 507)
        Me.lblcmMLatInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMLatInt.Name = "lblcmMLatInt"
        Me.lblcmMLatInt.Size = New System.Drawing.Size(49, 21)
        Me.lblcmMLatInt.TabIndex = 231
        Me.lblcmMLatInt.Text = "kN-m"
        Me.lblcmMLatInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMLatInt.Visible = False
        '
        'lbltxtMLat
        '
        Me.lbltxtMLat.BackColor = System.Drawing.Color.White
        Me.lbltxtMLat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltxtMLat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltxtMLat.Location = New System.Drawing.Point(317, 484)
        Me.lbltxtMLat.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltxtMLat.Name = "lbltxtMLat"
        Me.lbltxtMLat.Size = New System.Drawing.Size(68, 21)
        Me.lbltxtMLat.TabIndex = 228
        Me.lbltxtMLat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbltxtMLat.Visible = False
        '
        'lblcmMLat
        '
        Me.lblcmMLat.BackColor = System.Drawing.Color.White
        Me.lblcmMLat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMLat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMLat.Location = New System.Drawing.Point(387, 484)
        Me.lblcmMLat.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMLat.Name = "lblcmMLat"
        Me.lblcmMLat.Size = New System.Drawing.Size(49, 21)
        Me.lblcmMLat.TabIndex = 229
        Me.lblcmMLat.Text = "Ton-m"
        Me.lblcmMLat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMLat.Visible = False
        '
        'lbltxtMLocInt
        '
        Me.lbltxtMLocInt.BackColor = System.Drawing.Color.White
        Me.lbltxtMLocInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltxtMLocInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltxtMLocInt.Location = New System.Drawing.Point(317, 585)
        Me.lbltxtMLocInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltxtMLocInt.Name = "lbltxtMLocInt"
        Me.lbltxtMLocInt.Size = New System.Drawing.Size(68, 21)
        Me.lbltxtMLocInt.TabIndex = 232
        Me.lbltxtMLocInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbltxtMLocInt.Visible = False
        '
        'lblcmMLocInt
        '
        Me.lblcmMLocInt.BackColor = System.Drawing.Color.White
        Me.lblcmMLocInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMLocInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMLocInt.Location = New System.Drawing.Point(387, 585)
        Me.lblcmMLocInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMLocInt.Name = "lblcmMLocInt"
        Me.lblcmMLocInt.Size = New System.Drawing.Size(49, 21)
        Me.lblcmMLocInt.TabIndex = 233
        Me.lblcmMLocInt.Text = "kN-m"
        Me.lblcmMLocInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMLocInt.Visible = False
        '
        'lbltxtMrInt
        '
        Me.lbltxtMrInt.BackColor = System.Drawing.Color.White
        Me.lbltxtMrInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltxtMrInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltxtMrInt.Location = New System.Drawing.Point(347, 635)
        Me.lbltxtMrInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltxtMrInt.Name = "lbltxtMrInt"
        Me.lbltxtMrInt.Size = New System.Drawing.Size(68, 21)
        Me.lbltxtMrInt.TabIndex = 236
        Me.lbltxtMrInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbltxtMrInt.Visible = False
        '
        'lblcmMrInt
        '
        Me.lblcmMrInt.BackColor = System.Drawing.Color.White
        Me.lblcmMrInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMrInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMrInt.Location = New System.Drawing.Point(418, 635)
        Me.lblcmMrInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMrInt.Name = "lblcmMrInt"
        Me.lblcmMrInt.Size = New System.Drawing.Size(49, 21)
        Me.lblcmMrInt.TabIndex = 237
        Me.lblcmMrInt.Text = "kN-m"
        Me.lblcmMrInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMrInt.Visible = False
        '
        'lbltxtMr
        '
        Me.lbltxtMr.BackColor = System.Drawing.Color.White
        Me.lbltxtMr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltxtMr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltxtMr.Location = New System.Drawing.Point(347, 612)
        Me.lbltxtMr.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltxtMr.Name = "lbltxtMr"
        Me.lbltxtMr.Size = New System.Drawing.Size(68, 21)
        Me.lbltxtMr.TabIndex = 234
        Me.lbltxtMr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbltxtMr.Visible = False
        '
        'lblcmMr
        '
        Me.lblcmMr.BackColor = System.Drawing.Color.White
        Me.lblcmMr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcmMr.Location = New System.Drawing.Point(418, 612)
        Me.lblcmMr.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMr.Name = "lblcmMr"
        Me.lblcmMr.Size = New System.Drawing.Size(49, 21)
        Me.lblcmMr.TabIndex = 235
        Me.lblcmMr.Text = "Ton-m"
        Me.lblcmMr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMr.Visible = False
        '
        'txtMmaxInt
        '
        Me.txtMmaxInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMmaxInt.Location = New System.Drawing.Point(802, 310)
        Me.txtMmaxInt.Name = "txtMmaxInt"
        Me.txtMmaxInt.ReadOnly = True
        Me.txtMmaxInt.Size = New System.Drawing.Size(50, 21)
        Me.txtMmaxInt.TabIndex = 238
        Me.txtMmaxInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMmaxInt.Visible = False
        '
        'lblcmMmaxInt
        '
        Me.lblcmMmaxInt.BackColor = System.Drawing.Color.White
        Me.lblcmMmaxInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMmaxInt.Location = New System.Drawing.Point(854, 310)
        Me.lblcmMmaxInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMmaxInt.Name = "lblcmMmaxInt"
        Me.lblcmMmaxInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMmaxInt.TabIndex = 239
        Me.lblcmMmaxInt.Text = "kN-m"
        Me.lblcmMmaxInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMmaxInt.Visible = False
        '
        'txtMaInt
        '
        Me.txtMaInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMaInt.Location = New System.Drawing.Point(977, 309)
        Me.txtMaInt.Name = "txtMaInt"
        Me.txtMaInt.ReadOnly = True
        Me.txtMaInt.Size = New System.Drawing.Size(50, 21)
        Me.txtMaInt.TabIndex = 240
        Me.txtMaInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMaInt.Visible = False
        '
        'lblcmMaInt
        '
        Me.lblcmMaInt.BackColor = System.Drawing.Color.White
        Me.lblcmMaInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMaInt.Location = New System.Drawing.Point(1029, 309)
        Me.lblcmMaInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMaInt.Name = "lblcmMaInt"
        Me.lblcmMaInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMaInt.TabIndex = 241
        Me.lblcmMaInt.Text = "kN-m"
        Me.lblcmMaInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMaInt.Visible = False
        '
        'txtMbInt
        '
        Me.txtMbInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMbInt.Location = New System.Drawing.Point(802, 358)
        Me.txtMbInt.Name = "txtMbInt"
        Me.txtMbInt.ReadOnly = True
        Me.txtMbInt.Size = New System.Drawing.Size(50, 21)
        Me.txtMbInt.TabIndex = 242
        Me.txtMbInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMbInt.Visible = False
        '
        'lblcmMbInt
        '
        Me.lblcmMbInt.BackColor = System.Drawing.Color.White
        Me.lblcmMbInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMbInt.Location = New System.Drawing.Point(854, 358)
        Me.lblcmMbInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMbInt.Name = "lblcmMbInt"
        Me.lblcmMbInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMbInt.TabIndex = 243
        Me.lblcmMbInt.Text = "kN-m"
        Me.lblcmMbInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMbInt.Visible = False
        '
        'txtMcInt
        '
        Me.txtMcInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMcInt.Location = New System.Drawing.Point(977, 357)
        Me.txtMcInt.Name = "txtMcInt"
        Me.txtMcInt.ReadOnly = True
        Me.txtMcInt.Size = New System.Drawing.Size(50, 21)
        Me.txtMcInt.TabIndex = 244
        Me.txtMcInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMcInt.Visible = False
        '
        'lblcmMcInt
        '
        Me.lblcmMcInt.BackColor = System.Drawing.Color.White
        Me.lblcmMcInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmMcInt.Location = New System.Drawing.Point(1028, 357)
        Me.lblcmMcInt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcmMcInt.Name = "lblcmMcInt"
        Me.lblcmMcInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmMcInt.TabIndex = 245
        Me.lblcmMcInt.Text = "kN-m"
        Me.lblcmMcInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmMcInt.Visible = False
        '
        'lblRsistencia
        '
        Me.lblRsistencia.BackColor = System.Drawing.Color.Red
        Me.lblRsistencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRsistencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRsistencia.ForeColor = System.Drawing.Color.White
        Me.lblRsistencia.Location = New System.Drawing.Point(179, 616)
        Me.lblRsistencia.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRsistencia.Name = "lblRsistencia"
        Me.lblRsistencia.Size = New System.Drawing.Size(115, 36)
        Me.lblRsistencia.TabIndex = 246
        Me.lblRsistencia.Text = "Resistencia máxima a Flexión"
        Me.lblRsistencia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRsistencia.Visible = False
        '
        'btnMmax
        '
        Me.btnMmax.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMmax.Location = New System.Drawing.Point(721, 299)
        Me.btnMmax.Name = "btnMmax"
        Me.btnMmax.Size = New System.Drawing.Size(20, 20)
        Me.btnMmax.TabIndex = 247
        Me.btnMmax.UseVisualStyleBackColor = False
        Me.btnMmax.Visible = False
        '
        'btnMB
        '
        Me.btnMB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMB.Location = New System.Drawing.Point(721, 346)
        Me.btnMB.Name = "btnMB"
        Me.btnMB.Size = New System.Drawing.Size(20, 20)
        Me.btnMB.TabIndex = 248
        Me.btnMB.UseVisualStyleBackColor = False
        Me.btnMB.Visible = False
        '
        'btnMA
        '
        Me.btnMA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMA.Location = New System.Drawing.Point(910, 298)
        Me.btnMA.Name = "btnMA"
        Me.btnMA.Size = New System.Drawing.Size(20, 20)
        Me.btnMA.TabIndex = 249
        Me.btnMA.UseVisualStyleBackColor = False
        Me.btnMA.Visible = False
        '
        'btnMC
        '
        Me.btnMC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMC.Location = New System.Drawing.Point(910, 347)
        Me.btnMC.Name = "btnMC"
        Me.btnMC.Size = New System.Drawing.Size(20, 20)
        Me.btnMC.TabIndex = 250
        Me.btnMC.UseVisualStyleBackColor = False
        Me.btnMC.Visible = False
        '
        'IRTableAdapter
        '
        Me.IRTableAdapter.ClearBeforeFill = True
        '
        'btnRCDF
        '
        Me.btnRCDF.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnRCDF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRCDF.ForeColor = System.Drawing.Color.White
        Me.btnRCDF.Location = New System.Drawing.Point(572, 455)
        Me.btnRCDF.Name = "btnRCDF"
        Me.btnRCDF.Size = New System.Drawing.Size(69, 41)
        Me.btnRCDF.TabIndex = 251
        Me.btnRCDF.Text = "NTC 2017"
        Me.btnRCDF.UseVisualStyleBackColor = False
        '
        'btnAISC
        '
        Me.btnAISC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAISC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAISC.ForeColor = System.Drawing.Color.White
        Me.btnAISC.Location = New System.Drawing.Point(572, 502)
        Me.btnAISC.Name = "btnAISC"
        Me.btnAISC.Size = New System.Drawing.Size(69, 41)
        Me.btnAISC.TabIndex = 252
        Me.btnAISC.Text = "AISC 2016"
        Me.btnAISC.UseVisualStyleBackColor = False
        '
        'txtLp1
        '
        Me.txtLp1.BackColor = System.Drawing.Color.White
        Me.txtLp1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLp1.Location = New System.Drawing.Point(320, 257)
        Me.txtLp1.Name = "txtLp1"
        Me.txtLp1.ReadOnly = True
        Me.txtLp1.Size = New System.Drawing.Size(40, 21)
        Me.txtLp1.TabIndex = 254
        Me.txtLp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLp1.Visible = False
        '
        'pbxLp1
        '
        Me.pbxLp1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLp1.Image = CType(resources.GetObject("pbxLp1.Image"), System.Drawing.Image)
        Me.pbxLp1.Location = New System.Drawing.Point(191, 250)
        Me.pbxLp1.Name = "pbxLp1"
        Me.pbxLp1.Size = New System.Drawing.Size(126, 34)
        Me.pbxLp1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxLp1.TabIndex = 253
        Me.pbxLp1.TabStop = False
        Me.pbxLp1.Visible = False
        '
        'pbxLp2
        '
        Me.pbxLp2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLp2.Image = CType(resources.GetObject("pbxLp2.Image"), System.Drawing.Image)
        Me.pbxLp2.Location = New System.Drawing.Point(176, 317)
        Me.pbxLp2.Name = "pbxLp2"
        Me.pbxLp2.Size = New System.Drawing.Size(10, 10)
        Me.pbxLp2.TabIndex = 255
        Me.pbxLp2.TabStop = False
        Me.pbxLp2.Visible = False
        '
        'pbxLp3
        '
        Me.pbxLp3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLp3.Image = CType(resources.GetObject("pbxLp3.Image"), System.Drawing.Image)
        Me.pbxLp3.Location = New System.Drawing.Point(192, 317)
        Me.pbxLp3.Name = "pbxLp3"
        Me.pbxLp3.Size = New System.Drawing.Size(10, 10)
        Me.pbxLp3.TabIndex = 256
        Me.pbxLp3.TabStop = False
        Me.pbxLp3.Visible = False
        '
        'pbxLpp
        '
        Me.pbxLpp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLpp.Image = CType(resources.GetObject("pbxLpp.Image"), System.Drawing.Image)
        Me.pbxLpp.Location = New System.Drawing.Point(176, 333)
        Me.pbxLpp.Name = "pbxLpp"
        Me.pbxLpp.Size = New System.Drawing.Size(10, 10)
        Me.pbxLpp.TabIndex = 257
        Me.pbxLpp.TabStop = False
        Me.pbxLpp.Visible = False
        '
        'pbxLrp
        '
        Me.pbxLrp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLrp.Image = CType(resources.GetObject("pbxLrp.Image"), System.Drawing.Image)
        Me.pbxLrp.Location = New System.Drawing.Point(192, 334)
        Me.pbxLrp.Name = "pbxLrp"
        Me.pbxLrp.Size = New System.Drawing.Size(10, 10)
        Me.pbxLrp.TabIndex = 258
        Me.pbxLrp.TabStop = False
        Me.pbxLrp.Visible = False
        '
        'pbxLpa
        '
        Me.pbxLpa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLpa.Image = CType(resources.GetObject("pbxLpa.Image"), System.Drawing.Image)
        Me.pbxLpa.Location = New System.Drawing.Point(176, 350)
        Me.pbxLpa.Name = "pbxLpa"
        Me.pbxLpa.Size = New System.Drawing.Size(10, 10)
        Me.pbxLpa.TabIndex = 259
        Me.pbxLpa.TabStop = False
        Me.pbxLpa.Visible = False
        '
        'pbxLra
        '
        Me.pbxLra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLra.Image = CType(resources.GetObject("pbxLra.Image"), System.Drawing.Image)
        Me.pbxLra.Location = New System.Drawing.Point(192, 352)
        Me.pbxLra.Name = "pbxLra"
        Me.pbxLra.Size = New System.Drawing.Size(10, 10)
        Me.pbxLra.TabIndex = 260
        Me.pbxLra.TabStop = False
        Me.pbxLra.Visible = False
        '
        'pbxLa2
        '
        Me.pbxLa2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLa2.Image = CType(resources.GetObject("pbxLa2.Image"), System.Drawing.Image)
        Me.pbxLa2.Location = New System.Drawing.Point(193, 289)
        Me.pbxLa2.Name = "pbxLa2"
        Me.pbxLa2.Size = New System.Drawing.Size(10, 10)
        Me.pbxLa2.TabIndex = 261
        Me.pbxLa2.TabStop = False
        Me.pbxLa2.Visible = False
        '
        'pbxLa3
        '
        Me.pbxLa3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxLa3.Image = CType(resources.GetObject("pbxLa3.Image"), System.Drawing.Image)
        Me.pbxLa3.Location = New System.Drawing.Point(193, 303)
        Me.pbxLa3.Name = "pbxLa3"
        Me.pbxLa3.Size = New System.Drawing.Size(10, 10)
        Me.pbxLa3.TabIndex = 262
        Me.pbxLa3.TabStop = False
        Me.pbxLa3.Visible = False
        '
        'pbxEjemploCompacto
        '
        Me.pbxEjemploCompacto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxEjemploCompacto.Image = CType(resources.GetObject("pbxEjemploCompacto.Image"), System.Drawing.Image)
        Me.pbxEjemploCompacto.Location = New System.Drawing.Point(656, 357)
        Me.pbxEjemploCompacto.Name = "pbxEjemploCompacto"
        Me.pbxEjemploCompacto.Size = New System.Drawing.Size(10, 10)
        Me.pbxEjemploCompacto.TabIndex = 263
        Me.pbxEjemploCompacto.TabStop = False
        Me.pbxEjemploCompacto.Visible = False
        '
        'pbxEjemploNoCompacto
        '
        Me.pbxEjemploNoCompacto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxEjemploNoCompacto.Image = CType(resources.GetObject("pbxEjemploNoCompacto.Image"), System.Drawing.Image)
        Me.pbxEjemploNoCompacto.Location = New System.Drawing.Point(678, 357)
        Me.pbxEjemploNoCompacto.Name = "pbxEjemploNoCompacto"
        Me.pbxEjemploNoCompacto.Size = New System.Drawing.Size(10, 10)
        Me.pbxEjemploNoCompacto.TabIndex = 264
        Me.pbxEjemploNoCompacto.TabStop = False
        Me.pbxEjemploNoCompacto.Visible = False
        '
        'frmDatosIRFlexion
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1084, 662)
        Me.Controls.Add(Me.pbxEjemploNoCompacto)
        Me.Controls.Add(Me.pbxEjemploCompacto)
        Me.Controls.Add(Me.pbxLa3)
        Me.Controls.Add(Me.pbxLa2)
        Me.Controls.Add(Me.pbxLra)
        Me.Controls.Add(Me.pbxLpa)
        Me.Controls.Add(Me.pbxLrp)
        Me.Controls.Add(Me.pbxLpp)
        Me.Controls.Add(Me.pbxLp3)
        Me.Controls.Add(Me.pbxLp2)
        Me.Controls.Add(Me.txtLp1)
        Me.Controls.Add(Me.pbxLp1)
        Me.Controls.Add(Me.btnAISC)
        Me.Controls.Add(Me.btnRCDF)
        Me.Controls.Add(Me.btnMC)
        Me.Controls.Add(Me.btnMA)
        Me.Controls.Add(Me.btnMB)
        Me.Controls.Add(Me.btnMmax)
        Me.Controls.Add(Me.lblRsistencia)
        Me.Controls.Add(Me.txtMcInt)
        Me.Controls.Add(Me.lblcmMcInt)
        Me.Controls.Add(Me.txtMbInt)
        Me.Controls.Add(Me.lblcmMbInt)
        Me.Controls.Add(Me.txtMaInt)
        Me.Controls.Add(Me.lblcmMaInt)
        Me.Controls.Add(Me.txtMmaxInt)
        Me.Controls.Add(Me.lblcmMmaxInt)
        Me.Controls.Add(Me.lbltxtMrInt)
        Me.Controls.Add(Me.lblcmMrInt)
        Me.Controls.Add(Me.lbltxtMr)
        Me.Controls.Add(Me.lblcmMr)
        Me.Controls.Add(Me.lbltxtMLocInt)
        Me.Controls.Add(Me.lblcmMLocInt)
        Me.Controls.Add(Me.lbltxtMLatInt)
        Me.Controls.Add(Me.lblcmMLatInt)
        Me.Controls.Add(Me.lbltxtMLat)
        Me.Controls.Add(Me.lblcmMLat)
        Me.Controls.Add(Me.lbltxtMfInt)
        Me.Controls.Add(Me.lblcmMfInt)
        Me.Controls.Add(Me.lbltxtMf)
        Me.Controls.Add(Me.lblcmMf)
        Me.Controls.Add(Me.lblFy)
        Me.Controls.Add(Me.txtLra)
        Me.Controls.Add(Me.pbxLamra)
        Me.Controls.Add(Me.txtLpa)
        Me.Controls.Add(Me.pbxLampa)
        Me.Controls.Add(Me.txtLrp)
        Me.Controls.Add(Me.pbxLamrp)
        Me.Controls.Add(Me.txtLpp)
        Me.Controls.Add(Me.pbxLampp)
        Me.Controls.Add(Me.lblCb)
        Me.Controls.Add(Me.txtTipoPatin)
        Me.Controls.Add(Me.lblTipoPatin)
        Me.Controls.Add(Me.lblFlexión)
        Me.Controls.Add(Me.lblMf)
        Me.Controls.Add(Me.lblLetreroCb)
        Me.Controls.Add(Me.btnLb)
        Me.Controls.Add(Me.txtTipoAlma)
        Me.Controls.Add(Me.lblTipoAlma)
        Me.Controls.Add(Me.btnCalculaCb)
        Me.Controls.Add(Me.txtCb)
        Me.Controls.Add(Me.pbxCb)
        Me.Controls.Add(Me.btnGuardaCb)
        Me.Controls.Add(Me.txtLb)
        Me.Controls.Add(Me.txtMb)
        Me.Controls.Add(Me.txtMmax)
        Me.Controls.Add(Me.txtMc)
        Me.Controls.Add(Me.txtMa)
        Me.Controls.Add(Me.lblAnotaDatos)
        Me.Controls.Add(Me.lblMa)
        Me.Controls.Add(Me.lblcmMa)
        Me.Controls.Add(Me.lblMc)
        Me.Controls.Add(Me.lblcmMc)
        Me.Controls.Add(Me.lblMb)
        Me.Controls.Add(Me.lblcmMb)
        Me.Controls.Add(Me.lblMmax)
        Me.Controls.Add(Me.lblcmMmax)
        Me.Controls.Add(Me.lblcmLb)
        Me.Controls.Add(Me.lblLb)
        Me.Controls.Add(Me.lblMr)
        Me.Controls.Add(Me.lblLocal)
        Me.Controls.Add(Me.lblLateral)
        Me.Controls.Add(Me.lblMLoc)
        Me.Controls.Add(Me.lbltxtMLoc)
        Me.Controls.Add(Me.lblcmMLoc)
        Me.Controls.Add(Me.lblMLat)
        Me.Controls.Add(Me.pbxEjemplo)
        Me.Controls.Add(Me.grbMedidas)
        Me.Controls.Add(Me.pbxSeccion)
        Me.Controls.Add(Me.lblAcero)
        Me.Controls.Add(Me.grbSeccion)
        Me.Controls.Add(Me.btnCalculaResistencia)
        Me.Controls.Add(Me.lblEscogePerfil)
        Me.Controls.Add(Me.gridTabla)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmDatosIRFlexion"
        Me.Text = "Flexión de vigas IR con Alma Compacta "
        CType(Me.gridTabla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IRDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbSeccion.ResumeLayout(False)
        CType(Me.pbxSeccion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbMedidas.ResumeLayout(False)
        CType(Me.pbxEjemplo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxCb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLamra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLampa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLamrp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLampp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLp1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLp2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLp3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLpp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLrp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLpa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLa2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLa3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEjemploCompacto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEjemploNoCompacto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatosIRCortante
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDatosIRCortante))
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
        Me.IRDataSet4 = New Guia_Estudiantil.IRDataSet4()
        Me.IRTableAdapter = New Guia_Estudiantil.IRDataSet4TableAdapters.IRTableAdapter()
        Me.pbxEjemplo = New System.Windows.Forms.PictureBox()
        Me.grbSeccion = New System.Windows.Forms.GroupBox()
        Me.lblAcero = New System.Windows.Forms.Label()
        Me.lblFy = New System.Windows.Forms.Label()
        Me.lblFu = New System.Windows.Forms.Label()
        Me.lblEscogeEspecificacion = New System.Windows.Forms.Label()
        Me.lblEscogePerfil = New System.Windows.Forms.Label()
        Me.lblResistenciaSin = New System.Windows.Forms.Label()
        Me.lblVrSin = New System.Windows.Forms.Label()
        Me.lbltxtVrSin = New System.Windows.Forms.Label()
        Me.lblcmVrSin = New System.Windows.Forms.Label()
        Me.lbltxtVrSinInt = New System.Windows.Forms.Label()
        Me.lblcmVrSinInt = New System.Windows.Forms.Label()
        Me.lblAreaAlma2 = New System.Windows.Forms.Label()
        Me.lblAreaAlma = New System.Windows.Forms.Label()
        Me.lblAreaAlma1 = New System.Windows.Forms.Label()
        Me.lblht = New System.Windows.Forms.Label()
        Me.lblht1 = New System.Windows.Forms.Label()
        Me.lblAtotal2 = New System.Windows.Forms.Label()
        Me.lblAtotal = New System.Windows.Forms.Label()
        Me.lblAtotal1 = New System.Windows.Forms.Label()
        Me.lblNombre = New System.Windows.Forms.Label()
        Me.btnAISC = New System.Windows.Forms.Button()
        Me.btnRCDF = New System.Windows.Forms.Button()
        Me.btnCalculaResistencia = New System.Windows.Forms.Button()
        CType(Me.gridTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IRDataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxEjemplo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbSeccion.SuspendLayout()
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
        Me.IRBindingSource.DataSource = Me.IRDataSet4
        '
        'IRDataSet4
        '
        Me.IRDataSet4.DataSetName = "IRDataSet4"
        Me.IRDataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IRTableAdapter
        '
        Me.IRTableAdapter.ClearBeforeFill = True
        '
        'pbxEjemplo
        '
        Me.pbxEjemplo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxEjemplo.Image = CType(resources.GetObject("pbxEjemplo.Image"), System.Drawing.Image)
        Me.pbxEjemplo.Location = New System.Drawing.Point(472, 245)
        Me.pbxEjemplo.Name = "pbxEjemplo"
        Me.pbxEjemplo.Size = New System.Drawing.Size(544, 231)
        Me.pbxEjemplo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxEjemplo.TabStop = False
        '
        'lblAcero
        '
        Me.lblAcero.BackColor = System.Drawing.Color.White
        Me.lblAcero.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAcero.Location = New System.Drawing.Point(3, 11)
        Me.lblAcero.Name = "lblAcero"
        Me.lblAcero.Size = New System.Drawing.Size(175, 24)
        Me.lblAcero.Text = "Acero A-992"
        Me.lblAcero.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFy
        '
        Me.lblFy.BackColor = System.Drawing.Color.White
        Me.lblFy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFy.Location = New System.Drawing.Point(3, 38)
        Me.lblFy.Name = "lblFy"
        Me.lblFy.Size = New System.Drawing.Size(175, 24)
        Me.lblFy.Text = "Fy = 3,515 kg/cm2  (345 MPa)"
        Me.lblFy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFu
        '
        Me.lblFu.BackColor = System.Drawing.Color.White
        Me.lblFu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFu.Location = New System.Drawing.Point(3, 65)
        Me.lblFu.Name = "lblFu"
        Me.lblFu.Size = New System.Drawing.Size(175, 24)
        Me.lblFu.Text = "Fu = 4,570 kg/cm2 (450 MPa)"
        Me.lblFu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEscogeEspecificacion
        '
        Me.lblEscogeEspecificacion.BackColor = System.Drawing.Color.Green
        Me.lblEscogeEspecificacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEscogeEspecificacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEscogeEspecificacion.ForeColor = System.Drawing.Color.White
        Me.lblEscogeEspecificacion.Location = New System.Drawing.Point(3, 100)
        Me.lblEscogeEspecificacion.Name = "lblEscogeEspecificacion"
        Me.lblEscogeEspecificacion.Size = New System.Drawing.Size(175, 41)
        Me.lblEscogeEspecificacion.Text = "Escoge la Especificación con la que quieres trabajar"
        Me.lblEscogeEspecificacion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnRCDF
        '
        Me.btnRCDF.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnRCDF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRCDF.ForeColor = System.Drawing.Color.White
        Me.btnRCDF.Location = New System.Drawing.Point(8, 146)
        Me.btnRCDF.Name = "btnRCDF"
        Me.btnRCDF.Size = New System.Drawing.Size(72, 45)
        Me.btnRCDF.Text = "NTC 2017"
        Me.btnRCDF.UseVisualStyleBackColor = False
        '
        'btnAISC
        '
        Me.btnAISC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAISC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAISC.ForeColor = System.Drawing.Color.White
        Me.btnAISC.Location = New System.Drawing.Point(100, 146)
        Me.btnAISC.Name = "btnAISC"
        Me.btnAISC.Size = New System.Drawing.Size(72, 45)
        Me.btnAISC.Text = "AISC 2016"
        Me.btnAISC.UseVisualStyleBackColor = False
        '
        'lblEscogePerfil
        '
        Me.lblEscogePerfil.BackColor = System.Drawing.Color.Green
        Me.lblEscogePerfil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEscogePerfil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEscogePerfil.ForeColor = System.Drawing.Color.White
        Me.lblEscogePerfil.Location = New System.Drawing.Point(3, 200)
        Me.lblEscogePerfil.Name = "lblEscogePerfil"
        Me.lblEscogePerfil.Size = New System.Drawing.Size(175, 41)
        Me.lblEscogePerfil.Text = "Escoge el perfil en la tabla"
        Me.lblEscogePerfil.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEscogePerfil.Visible = False
        '
        'grbSeccion
        '
        Me.grbSeccion.BackColor = System.Drawing.Color.Black
        Me.grbSeccion.Controls.Add(Me.lblAreaAlma2)
        Me.grbSeccion.Controls.Add(Me.lblAreaAlma)
        Me.grbSeccion.Controls.Add(Me.lblAreaAlma1)
        Me.grbSeccion.Controls.Add(Me.lblht)
        Me.grbSeccion.Controls.Add(Me.lblht1)
        Me.grbSeccion.Controls.Add(Me.lblAtotal2)
        Me.grbSeccion.Controls.Add(Me.lblAtotal)
        Me.grbSeccion.Controls.Add(Me.lblAtotal1)
        Me.grbSeccion.Controls.Add(Me.lblNombre)
        Me.grbSeccion.ForeColor = System.Drawing.Color.White
        Me.grbSeccion.Location = New System.Drawing.Point(3, 250)
        Me.grbSeccion.Name = "grbSeccion"
        Me.grbSeccion.Size = New System.Drawing.Size(201, 129)
        Me.grbSeccion.TabStop = False
        Me.grbSeccion.Text = "Propiedades sección"
        Me.grbSeccion.Visible = False
        '
        'lblNombre
        '
        Me.lblNombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNombre.ForeColor = System.Drawing.Color.Black
        Me.lblNombre.Location = New System.Drawing.Point(8, 23)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(181, 24)
        Me.lblNombre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAtotal1
        '
        Me.lblAtotal1.BackColor = System.Drawing.Color.White
        Me.lblAtotal1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAtotal1.ForeColor = System.Drawing.Color.Black
        Me.lblAtotal1.Location = New System.Drawing.Point(8, 46)
        Me.lblAtotal1.Name = "lblAtotal1"
        Me.lblAtotal1.Size = New System.Drawing.Size(78, 24)
        Me.lblAtotal1.Text = "Area total"
        Me.lblAtotal1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAtotal
        '
        Me.lblAtotal.BackColor = System.Drawing.Color.White
        Me.lblAtotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAtotal.ForeColor = System.Drawing.Color.Black
        Me.lblAtotal.Location = New System.Drawing.Point(84, 46)
        Me.lblAtotal.Name = "lblAtotal"
        Me.lblAtotal.Size = New System.Drawing.Size(65, 24)
        Me.lblAtotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAtotal2
        '
        Me.lblAtotal2.BackColor = System.Drawing.Color.White
        Me.lblAtotal2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAtotal2.ForeColor = System.Drawing.Color.Black
        Me.lblAtotal2.Location = New System.Drawing.Point(148, 46)
        Me.lblAtotal2.Name = "lblAtotal2"
        Me.lblAtotal2.Size = New System.Drawing.Size(41, 24)
        Me.lblAtotal2.Text = "cm2"
        Me.lblAtotal2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAreaAlma1
        '
        Me.lblAreaAlma1.BackColor = System.Drawing.Color.White
        Me.lblAreaAlma1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAreaAlma1.ForeColor = System.Drawing.Color.Black
        Me.lblAreaAlma1.Location = New System.Drawing.Point(8, 69)
        Me.lblAreaAlma1.Name = "lblAreaAlma1"
        Me.lblAreaAlma1.Size = New System.Drawing.Size(78, 24)
        Me.lblAreaAlma1.Text = "Area alma"
        Me.lblAreaAlma1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAreaAlma
        '
        Me.lblAreaAlma.BackColor = System.Drawing.Color.White
        Me.lblAreaAlma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAreaAlma.ForeColor = System.Drawing.Color.Black
        Me.lblAreaAlma.Location = New System.Drawing.Point(84, 69)
        Me.lblAreaAlma.Name = "lblAreaAlma"
        Me.lblAreaAlma.Size = New System.Drawing.Size(65, 24)
        Me.lblAreaAlma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAreaAlma2
        '
        Me.lblAreaAlma2.BackColor = System.Drawing.Color.White
        Me.lblAreaAlma2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAreaAlma2.ForeColor = System.Drawing.Color.Black
        Me.lblAreaAlma2.Location = New System.Drawing.Point(148, 69)
        Me.lblAreaAlma2.Name = "lblAreaAlma2"
        Me.lblAreaAlma2.Size = New System.Drawing.Size(41, 24)
        Me.lblAreaAlma2.Text = "cm2"
        Me.lblAreaAlma2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblht1
        '
        Me.lblht1.BackColor = System.Drawing.Color.White
        Me.lblht1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblht1.ForeColor = System.Drawing.Color.Black
        Me.lblht1.Location = New System.Drawing.Point(8, 92)
        Me.lblht1.Name = "lblht1"
        Me.lblht1.Size = New System.Drawing.Size(78, 24)
        Me.lblht1.Text = "h / ta"
        Me.lblht1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblht
        '
        Me.lblht.BackColor = System.Drawing.Color.White
        Me.lblht.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblht.ForeColor = System.Drawing.Color.Black
        Me.lblht.Location = New System.Drawing.Point(84, 92)
        Me.lblht.Name = "lblht"
        Me.lblht.Size = New System.Drawing.Size(105, 24)
        Me.lblht.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCalculaResistencia
        '
        Me.btnCalculaResistencia.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCalculaResistencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculaResistencia.ForeColor = System.Drawing.Color.White
        Me.btnCalculaResistencia.Location = New System.Drawing.Point(230, 270)
        Me.btnCalculaResistencia.Name = "btnCalculaResistencia"
        Me.btnCalculaResistencia.Size = New System.Drawing.Size(141, 57)
        Me.btnCalculaResistencia.Text = "Calcula Resistencia a Cortante"
        Me.btnCalculaResistencia.UseVisualStyleBackColor = False
        Me.btnCalculaResistencia.Visible = False
        '
        'lblResistenciaSin
        '
        Me.lblResistenciaSin.BackColor = System.Drawing.Color.Olive
        Me.lblResistenciaSin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblResistenciaSin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResistenciaSin.ForeColor = System.Drawing.Color.White
        Me.lblResistenciaSin.Location = New System.Drawing.Point(199, 390)
        Me.lblResistenciaSin.Name = "lblResistenciaSin"
        Me.lblResistenciaSin.Size = New System.Drawing.Size(250, 24)
        Me.lblResistenciaSin.Text = "Resistencia a Cortante sin atiesadores"
        Me.lblResistenciaSin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblResistenciaSin.Visible = False
        '
        'lblVrSin
        '
        Me.lblVrSin.BackColor = System.Drawing.Color.White
        Me.lblVrSin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVrSin.Location = New System.Drawing.Point(241, 432)
        Me.lblVrSin.Name = "lblVrSin"
        Me.lblVrSin.Size = New System.Drawing.Size(40, 21)
        Me.lblVrSin.Text = "Vr ="
        Me.lblVrSin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVrSin.Visible = False
        '
        'lbltxtVrSin
        '
        Me.lbltxtVrSin.BackColor = System.Drawing.Color.White
        Me.lbltxtVrSin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltxtVrSin.Location = New System.Drawing.Point(282, 422)
        Me.lbltxtVrSin.Name = "lbltxtVrSin"
        Me.lbltxtVrSin.Size = New System.Drawing.Size(66, 21)
        Me.lbltxtVrSin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbltxtVrSin.Visible = False
        '
        'lblcmVrSin
        '
        Me.lblcmVrSin.BackColor = System.Drawing.Color.White
        Me.lblcmVrSin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmVrSin.Location = New System.Drawing.Point(350, 422)
        Me.lblcmVrSin.Name = "lblcmVrSin"
        Me.lblcmVrSin.Size = New System.Drawing.Size(45, 21)
        Me.lblcmVrSin.Text = "Ton"
        Me.lblcmVrSin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmVrSin.Visible = False
        '
        'lbltxtVrSinInt
        '
        Me.lbltxtVrSinInt.BackColor = System.Drawing.Color.White
        Me.lbltxtVrSinInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbltxtVrSinInt.Location = New System.Drawing.Point(282, 444)
        Me.lbltxtVrSinInt.Name = "lbltxtVrSinInt"
        Me.lbltxtVrSinInt.Size = New System.Drawing.Size(66, 21)
        Me.lbltxtVrSinInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbltxtVrSinInt.Visible = False
        '
        'lblcmVrSinInt
        '
        Me.lblcmVrSinInt.BackColor = System.Drawing.Color.White
        Me.lblcmVrSinInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcmVrSinInt.Location = New System.Drawing.Point(350, 444)
        Me.lblcmVrSinInt.Name = "lblcmVrSinInt"
        Me.lblcmVrSinInt.Size = New System.Drawing.Size(45, 21)
        Me.lblcmVrSinInt.Text = "kN"
        Me.lblcmVrSinInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblcmVrSinInt.Visible = False
        '
        'frmDatosIRCortante
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1090, 603)
        Me.Controls.Add(Me.gridTabla)
        Me.Controls.Add(Me.pbxEjemplo)
        Me.Controls.Add(Me.grbSeccion)
        Me.Controls.Add(Me.btnAISC)
        Me.Controls.Add(Me.btnRCDF)
        Me.Controls.Add(Me.btnCalculaResistencia)
        Me.Controls.Add(Me.lblAcero)
        Me.Controls.Add(Me.lblFy)
        Me.Controls.Add(Me.lblFu)
        Me.Controls.Add(Me.lblEscogeEspecificacion)
        Me.Controls.Add(Me.lblEscogePerfil)
        Me.Controls.Add(Me.lblResistenciaSin)
        Me.Controls.Add(Me.lblVrSin)
        Me.Controls.Add(Me.lbltxtVrSin)
        Me.Controls.Add(Me.lblcmVrSin)
        Me.Controls.Add(Me.lbltxtVrSinInt)
        Me.Controls.Add(Me.lblcmVrSinInt)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDatosIRCortante"
        Me.Text = "Resistencia a Cortante de secciones IR"
        CType(Me.gridTabla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IRDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxEjemplo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbSeccion.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gridTabla As System.Windows.Forms.DataGridView
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NombreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AreaCm2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DCmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HCmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TwCmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BfCmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TfCmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KdisCmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GCmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DTornilloDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PesoKgmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents B2tfDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HtwDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IxCm4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZxCm3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SxCm3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RxCmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IyCm4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZyCm3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SyCm3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RyCmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JCm4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CwCm6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IRDataSet4 As Guia_Estudiantil.IRDataSet4
    Friend WithEvents IRTableAdapter As Guia_Estudiantil.IRDataSet4TableAdapters.IRTableAdapter
    Friend WithEvents pbxEjemplo As System.Windows.Forms.PictureBox
    Friend WithEvents grbSeccion As System.Windows.Forms.GroupBox
    Friend WithEvents lblAcero As System.Windows.Forms.Label
    Friend WithEvents lblFy As System.Windows.Forms.Label
    Friend WithEvents lblFu As System.Windows.Forms.Label
    Friend WithEvents lblEscogeEspecificacion As System.Windows.Forms.Label
    Friend WithEvents lblEscogePerfil As System.Windows.Forms.Label
    Friend WithEvents lblResistenciaSin As System.Windows.Forms.Label
    Friend WithEvents lblVrSin As System.Windows.Forms.Label
    Friend WithEvents lbltxtVrSin As System.Windows.Forms.Label
    Friend WithEvents lblcmVrSin As System.Windows.Forms.Label
    Friend WithEvents lbltxtVrSinInt As System.Windows.Forms.Label
    Friend WithEvents lblcmVrSinInt As System.Windows.Forms.Label
    Friend WithEvents lblAreaAlma2 As System.Windows.Forms.Label
    Friend WithEvents lblAreaAlma As System.Windows.Forms.Label
    Friend WithEvents lblAreaAlma1 As System.Windows.Forms.Label
    Friend WithEvents lblht As System.Windows.Forms.Label
    Friend WithEvents lblht1 As System.Windows.Forms.Label
    Friend WithEvents lblAtotal2 As System.Windows.Forms.Label
    Friend WithEvents lblAtotal As System.Windows.Forms.Label
    Friend WithEvents lblAtotal1 As System.Windows.Forms.Label
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents btnAISC As System.Windows.Forms.Button
    Friend WithEvents btnRCDF As System.Windows.Forms.Button
    Friend WithEvents btnCalculaResistencia As System.Windows.Forms.Button
End Class

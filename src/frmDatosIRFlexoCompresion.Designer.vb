<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatosIRFlexoCompresion
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents gridTabla As System.Windows.Forms.DataGridView
    Friend WithEvents grbSeccion As System.Windows.Forms.GroupBox
    Friend WithEvents lblrz2 As System.Windows.Forms.Label
    Friend WithEvents lblrz As System.Windows.Forms.Label
    Friend WithEvents lblrz1 As System.Windows.Forms.Label
    Friend WithEvents lblSy2 As System.Windows.Forms.Label
    Friend WithEvents lblSx2 As System.Windows.Forms.Label
    Friend WithEvents lblSx As System.Windows.Forms.Label
    Friend WithEvents lblSy As System.Windows.Forms.Label
    Friend WithEvents lblSy1 As System.Windows.Forms.Label
    Friend WithEvents lblSx1 As System.Windows.Forms.Label
    Friend WithEvents lblJ2 As System.Windows.Forms.Label
    Friend WithEvents lblJ As System.Windows.Forms.Label
    Friend WithEvents lblJ1 As System.Windows.Forms.Label
    Friend WithEvents lblCa2 As System.Windows.Forms.Label
    Friend WithEvents lblCa As System.Windows.Forms.Label
    Friend WithEvents lblCa1 As System.Windows.Forms.Label
    Friend WithEvents lblry2 As System.Windows.Forms.Label
    Friend WithEvents lblry As System.Windows.Forms.Label
    Friend WithEvents lblry1 As System.Windows.Forms.Label
    Friend WithEvents lblZy2 As System.Windows.Forms.Label
    Friend WithEvents lblZy As System.Windows.Forms.Label
    Friend WithEvents lblZy1 As System.Windows.Forms.Label
    Friend WithEvents lblIy2 As System.Windows.Forms.Label
    Friend WithEvents lblIy As System.Windows.Forms.Label
    Friend WithEvents lblIy1 As System.Windows.Forms.Label
    Friend WithEvents lblrx2 As System.Windows.Forms.Label
    Friend WithEvents lblrx As System.Windows.Forms.Label
    Friend WithEvents lblrx1 As System.Windows.Forms.Label
    Friend WithEvents lblZx2 As System.Windows.Forms.Label
    Friend WithEvents lblZx As System.Windows.Forms.Label
    Friend WithEvents lblZx1 As System.Windows.Forms.Label
    Friend WithEvents lblIx2 As System.Windows.Forms.Label
    Friend WithEvents lblIx As System.Windows.Forms.Label
    Friend WithEvents lblIx1 As System.Windows.Forms.Label
    Friend WithEvents lblArea2 As System.Windows.Forms.Label
    Friend WithEvents lblArea As System.Windows.Forms.Label
    Friend WithEvents lblArea1 As System.Windows.Forms.Label
    Friend WithEvents lblPeso2 As System.Windows.Forms.Label
    Friend WithEvents lblPeso As System.Windows.Forms.Label
    Friend WithEvents lblPeso1 As System.Windows.Forms.Label
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents pbxSeccion As System.Windows.Forms.PictureBox
    Friend WithEvents lblb2 As System.Windows.Forms.Label
    Friend WithEvents lblb As System.Windows.Forms.Label
    Friend WithEvents lblb1 As System.Windows.Forms.Label
    Friend WithEvents lbltp2 As System.Windows.Forms.Label
    Friend WithEvents lbltp As System.Windows.Forms.Label
    Friend WithEvents lbltp1 As System.Windows.Forms.Label
    Friend WithEvents lblta2 As System.Windows.Forms.Label
    Friend WithEvents lblta As System.Windows.Forms.Label
    Friend WithEvents lblta1 As System.Windows.Forms.Label
    Friend WithEvents lbld2 As System.Windows.Forms.Label
    Friend WithEvents lbld As System.Windows.Forms.Label
    Friend WithEvents lbld1 As System.Windows.Forms.Label
    Friend WithEvents grbMedidas As System.Windows.Forms.GroupBox
    Friend WithEvents pbxEjemplo As System.Windows.Forms.PictureBox
    Friend WithEvents txtMcy As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMcx As System.Windows.Forms.Label
    Friend WithEvents txtMcx As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMcy As System.Windows.Forms.Label
    Friend WithEvents lblMcx As System.Windows.Forms.Label
    Friend WithEvents lblMcy As System.Windows.Forms.Label
    Friend WithEvents lblPc As System.Windows.Forms.Label
    Friend WithEvents txtPc As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPc As System.Windows.Forms.Label
    Friend WithEvents grbResistencias As System.Windows.Forms.GroupBox
    Friend WithEvents txtSumaExtremos As System.Windows.Forms.TextBox
    Friend WithEvents lblSumaExtremos As System.Windows.Forms.Label
    Friend WithEvents btnCalculaResistenciaCompresion As System.Windows.Forms.Button
    Friend WithEvents btnCalculaResistenciaFlexoCompresion As System.Windows.Forms.Button
    Friend WithEvents btnCalculaSegundoOrden As System.Windows.Forms.Button
    Friend WithEvents pbxEjemploSegundo As System.Windows.Forms.PictureBox
    Friend WithEvents btnCalculaResistenciaFlexion As System.Windows.Forms.Button
    Friend WithEvents txtPcInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPcInt As System.Windows.Forms.Label
    Friend WithEvents txtMcxInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMcxInt As System.Windows.Forms.Label
    Friend WithEvents lblcmMcyInt As System.Windows.Forms.Label
    Friend WithEvents txtMcyInt As System.Windows.Forms.TextBox
    Friend WithEvents lblFy As System.Windows.Forms.Label
    Friend WithEvents lblAcero As System.Windows.Forms.Label
    Friend WithEvents pbxEjem1SinY As System.Windows.Forms.PictureBox
    Friend WithEvents pbxEjemploPrimero As System.Windows.Forms.PictureBox
    Friend WithEvents pbxEjem2SinY As System.Windows.Forms.PictureBox
    Friend WithEvents IRDataSet5 As Guia_Estudiantil.IRDataSet5
    Friend WithEvents IRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IRTableAdapter As Guia_Estudiantil.IRDataSet5TableAdapters.IRTableAdapter
    Friend WithEvents btnAISC As System.Windows.Forms.Button
    Friend WithEvents btnRCDF As System.Windows.Forms.Button
    Friend WithEvents lblEscogePerfil As System.Windows.Forms.Label
    Friend WithEvents lblLetreroInicial As System.Windows.Forms.Label
    Friend WithEvents txtPrInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPrInt As System.Windows.Forms.Label
    Friend WithEvents lblLetreroPr As System.Windows.Forms.Label
    Friend WithEvents lblPr As System.Windows.Forms.Label
    Friend WithEvents txtPr As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPr As System.Windows.Forms.Label
    Friend WithEvents grbFuerzas As System.Windows.Forms.GroupBox
    Friend WithEvents lblcmMrxInt As System.Windows.Forms.Label
    Friend WithEvents txtMrxInt As System.Windows.Forms.TextBox
    Friend WithEvents txtMryInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMryInt As System.Windows.Forms.Label
    Friend WithEvents txtMry As System.Windows.Forms.TextBox
    Friend WithEvents lblLetreroMomExt As System.Windows.Forms.Label
    Friend WithEvents lblcmMrx As System.Windows.Forms.Label
    Friend WithEvents txtMrx As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMry As System.Windows.Forms.Label
    Friend WithEvents lblMrx As System.Windows.Forms.Label
    Friend WithEvents lblMry As System.Windows.Forms.Label
    Friend WithEvents txtSumaCompleta As System.Windows.Forms.TextBox
    Friend WithEvents lblLetreroCompleta As System.Windows.Forms.Label
    Friend WithEvents txtTipoPatinComp As System.Windows.Forms.TextBox
    Friend WithEvents lblTipoPatinComp As System.Windows.Forms.Label
    Friend WithEvents txtTipoAlmaComp As System.Windows.Forms.TextBox
    Friend WithEvents lblTipoAlmaComp As System.Windows.Forms.Label
    Friend WithEvents txtTipoPatinFlexoCom As System.Windows.Forms.TextBox
    Friend WithEvents lblTipoPatinFlexoCom As System.Windows.Forms.Label
    Friend WithEvents txtTipoAlmaFlexoCom As System.Windows.Forms.TextBox
    Friend WithEvents lblTipoAlmaFlexoCom As System.Windows.Forms.Label
    Friend WithEvents btnGuardaCargas As System.Windows.Forms.Button
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NombreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZxCm3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AreaCm2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents B2tfDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HtwDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DCmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HCmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TwCmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BfCmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TfCmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PesoKgmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IxCm4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SxCm3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RxCmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IyCm4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZyCm3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SyCm3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RyCmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JCm4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CwCm6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblTipoCompresion As System.Windows.Forms.Label
    Friend WithEvents lblTipoFlexoCom As System.Windows.Forms.Label
    Friend WithEvents lblEscoge As System.Windows.Forms.Label
    Friend WithEvents lblLetreroMcolumna As System.Windows.Forms.Label
    Friend WithEvents lblcmMxuoxInt As System.Windows.Forms.Label
    Friend WithEvents txtMxuoxInt As System.Windows.Forms.TextBox
    Friend WithEvents txtMxuoyInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMxuoyInt As System.Windows.Forms.Label
    Friend WithEvents txtMxuoy As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMxuox As System.Windows.Forms.Label
    Friend WithEvents txtMxuox As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMxuoy As System.Windows.Forms.Label
    Friend WithEvents lblMxuox As System.Windows.Forms.Label
    Friend WithEvents lbltxtMxuoy As System.Windows.Forms.Label
    Friend WithEvents lblLongitudes As System.Windows.Forms.Label
    Friend WithEvents lblcmL As System.Windows.Forms.Label
    Friend WithEvents txtL As System.Windows.Forms.TextBox
End Class

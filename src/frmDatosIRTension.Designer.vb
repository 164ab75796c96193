<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatosIRTension
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents gridTabla As System.Windows.Forms.DataGridView
    Friend WithEvents btnResistenciaTension As System.Windows.Forms.Button
    Friend WithEvents grbSeccion As System.Windows.Forms.GroupBox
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
    Friend WithEvents lblFy As System.Windows.Forms.Label
    Friend WithEvents lblFu As System.Windows.Forms.Label
    Friend WithEvents lblAcero As System.Windows.Forms.Label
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
    Friend WithEvents lblcmPRFluenciaInt As System.Windows.Forms.Label
    Friend WithEvents lblPrFluenciaInt As System.Windows.Forms.Label
    Friend WithEvents lblcmPRFluencia As System.Windows.Forms.Label
    Friend WithEvents lblPrFluencia As System.Windows.Forms.Label
    Friend WithEvents lblRFluencia As System.Windows.Forms.Label
    Friend WithEvents IRDataSet1 As Guia_Estudiantil.IRDataSet1
    Friend WithEvents IRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IRTableAdapter As Guia_Estudiantil.IRDataSet1TableAdapters.IRTableAdapter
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
    Friend WithEvents lblLetreroInicial As System.Windows.Forms.Label
    Friend WithEvents lblcmDt As Label
    Friend WithEvents txtDt As TextBox
    Friend WithEvents lblDt As Label
    Friend WithEvents lblDiametro As Label
    Friend WithEvents lblLongitud As Label
    Friend WithEvents lblcmL As Label
    Friend WithEvents txtL As TextBox
    Friend WithEvents lblL As Label
    Friend WithEvents lblNumVerticalAlma As Label
    Friend WithEvents lblcmna As Label
    Friend WithEvents txtna As TextBox
    Friend WithEvents lblna As Label
    Friend WithEvents lblNumLineas As Label
    Friend WithEvents lblcmnh As Label
    Friend WithEvents txtnh As TextBox
    Friend WithEvents lblnh As Label
    Friend WithEvents lblGramil As Label
    Friend WithEvents lblcmg1 As Label
    Friend WithEvents txtg1 As TextBox
    Friend WithEvents lblg1 As Label
    Friend WithEvents btnGuardaDatos As Button
    Friend WithEvents lblResistenciaFluencia As Label
    Friend WithEvents lblResistenciaFractura As Label
    Friend WithEvents lblcmPrFracInt As Label
    Friend WithEvents lblPrFracInt As Label
    Friend WithEvents lblcmPrFrac As Label
    Friend WithEvents lblPrFrac As Label
    Friend WithEvents lblRFractura As Label
    Friend WithEvents lblResistenciaMaxima As Label
    Friend WithEvents lblcmPrMaxInt As Label
    Friend WithEvents lblPrMaxInt As Label
    Friend WithEvents lblcmPrMax As Label
    Friend WithEvents lblPrMax As Label
    Friend WithEvents lblRmax As Label
    Friend WithEvents btnAISC As Button
    Friend WithEvents btnRCDF As Button
    Friend WithEvents lblEscogeEspecificaciones As Label
    Friend WithEvents pbxIRAlma As PictureBox
    Friend WithEvents pbxIRPatin As PictureBox
    Friend WithEvents pbxIRTodo As PictureBox
    Friend WithEvents pbxIRSoldada As PictureBox
    Friend WithEvents lblEscogePerfil As Label
End Class

' Declares the fields and disposal logic of a Windows Forms window marked as designer-generated,
' so its control layout is meant to be maintained through the Visual Studio designer rather than
' by hand. Its picture boxes, labels, text boxes and buttons are held as fields, together with a
' typed dataset, binding source, table adapter and data-grid column objects. The constructor must
' build the controls before any of these fields hold a value. Dispose then releases the component
' container before handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDatosIRFlexion
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control is Friend WithEvents, so other code in the same assembly can reach it, and
    ''' handlers declared with Handles clauses are attached automatically whenever the field is
    ''' assigned.
    ''' </summary>
    Friend WithEvents pbxLampp As System.Windows.Forms.PictureBox
    Friend WithEvents lblFy As System.Windows.Forms.Label
    Friend WithEvents lbltxtMfInt As System.Windows.Forms.Label
    Friend WithEvents lblcmMfInt As System.Windows.Forms.Label
    Friend WithEvents lbltxtMf As System.Windows.Forms.Label
    Friend WithEvents lblcmMf As System.Windows.Forms.Label
    Friend WithEvents lbltxtMLatInt As System.Windows.Forms.Label
    Friend WithEvents lblcmMLatInt As System.Windows.Forms.Label
    Friend WithEvents lbltxtMLat As System.Windows.Forms.Label
    Friend WithEvents lblcmMLat As System.Windows.Forms.Label
    Friend WithEvents lbltxtMLocInt As System.Windows.Forms.Label
    Friend WithEvents lblcmMLocInt As System.Windows.Forms.Label
    Friend WithEvents lbltxtMrInt As System.Windows.Forms.Label
    Friend WithEvents lblcmMrInt As System.Windows.Forms.Label
    Friend WithEvents lbltxtMr As System.Windows.Forms.Label
    Friend WithEvents lblcmMr As System.Windows.Forms.Label
    ''' <summary>
    ''' The text boxes for these values sit alongside matching labels, so renaming one control in
    ''' the designer does not rename its partner.
    ''' </summary>
    Friend WithEvents txtMmaxInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMmaxInt As System.Windows.Forms.Label
    Friend WithEvents txtMaInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMaInt As System.Windows.Forms.Label
    Friend WithEvents txtMbInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMbInt As System.Windows.Forms.Label
    Friend WithEvents txtMcInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMcInt As System.Windows.Forms.Label
    Friend WithEvents lblRsistencia As System.Windows.Forms.Label
    Friend WithEvents btnMmax As System.Windows.Forms.Button
    Friend WithEvents btnMB As System.Windows.Forms.Button
    Friend WithEvents btnMA As System.Windows.Forms.Button
    Friend WithEvents btnMC As System.Windows.Forms.Button
    ''' <summary>
    ''' A table adapter fills tables of a typed dataset, and a BindingSource passes the current rows
    ''' on to any control bound to it.
    ''' </summary>
    Friend WithEvents IRDataSet2 As Global.Guia_Estudiantil.IRDataSet2
    Friend WithEvents IRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IRTableAdapter As Global.Guia_Estudiantil.IRDataSet2TableAdapters.IRTableAdapter
    ''' <summary>
    ''' Each grid column object is kept as a field so code can refer to a specific column by name
    ''' instead of by index.
    ''' </summary>
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NombreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZxCm3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SxCm3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DCmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HCmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TwCmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BfCmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TfCmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents B2tfDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HtwDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KdisCmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GCmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DTornilloDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PesoKgmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AreaCm2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IxCm4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RxCmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IyCm4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZyCm3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SyCm3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RyCmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JCm4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CwCm6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnRCDF As System.Windows.Forms.Button
    Friend WithEvents btnAISC As System.Windows.Forms.Button
    Friend WithEvents txtLp1 As System.Windows.Forms.TextBox
    Friend WithEvents pbxLp1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLp2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLp3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLpp As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLrp As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLpa As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLra As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLa2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLa3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxEjemploCompacto As System.Windows.Forms.PictureBox
    Friend WithEvents pbxEjemploNoCompacto As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Dim at class level makes this field Private. It holds Nothing until some code assigns it, so
    ''' any reader must allow for an unset value.
    ''' </summary>
    Dim TipoSeccion As String
    ''' <summary>
    ''' A class-level Boolean starts as False, so any logic guarded by this flag stays off until
    ''' something sets it to True.
    ''' </summary>
    Dim CalculaCb As Boolean

    ''' <summary>
    ''' InitializeComponent must run first. Until it does, every control field above is Nothing, and
    ''' touching one throws a NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees that the base form's Dispose still runs if disposing the
        ' container throws, so window handles and child controls are always released.
        Try
            ' disposing is True only on an explicit Dispose call. The container may be Nothing
            ' when no components were added to it, and AndAlso skips the call in that case.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call runs on both paths, whether disposing is True or False, so the form's
            ' own cleanup is never skipped.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class

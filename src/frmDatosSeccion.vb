' A Windows Forms form that declares its labels, a group box, three text boxes and a set of
' DataGridView text columns as WithEvents fields, plus four private Double fields. The constructor
' calls InitializeComponent before anything else. Dispose releases the components container only
' when disposing is True, and always disposes the base form afterwards.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDatosSeccion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first, because the WithEvents control fields are Nothing until
    ''' they are assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the container throws.
        Try
            ' When disposing is False, managed components are not touched. The Nothing check
            ' covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new instance to a
    ''' field moves those handlers onto it.
    ''' </summary>
    Friend WithEvents lblTipoAlma As Label
    Friend WithEvents lblLamdaA2 As Label
    Friend WithEvents lblLamdaA1 As Label
    Friend WithEvents lblLamdaP2 As Label
    Friend WithEvents lblLamdaP1 As Label
    Friend WithEvents lblEscoge As Label
    Friend WithEvents gbxK As GroupBox
    Friend WithEvents lblKz As Label
    Friend WithEvents lblKx As Label
    Friend WithEvents lblKy As Label
    Friend WithEvents txtKz As TextBox
    Friend WithEvents txtKy As TextBox
    Friend WithEvents txtKx As TextBox
    Friend WithEvents IDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NombreDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AreaCm2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DCmDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents HCmDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TwCmDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BfCmDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TfCmDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents B2tfDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents HtwDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PesoKgmDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IxCm4DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZxCm3DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SxCm3DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents RxCmDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IyCm4DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZyCm3DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SyCm3DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents RyCmDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents JCm4DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CwCm6DataGridViewTextBoxColumn As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Dim inside a class makes these fields Private. Each Double starts at 0 until code sets it.
    ''' </summary>
    Dim Fy As Double
    Dim Fu As Double
    Dim limitePatin As Double
    Dim limiteAlma As Double

End Class

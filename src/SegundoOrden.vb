' Defines the controls of a Windows form: two buttons, several picture boxes, and many labels and
' text boxes, most text boxes paired with a label whose name shares its suffix. The constructor
' builds the controls through InitializeComponent, and the Dispose override releases the
' components container before handing off to the base form. Because the control fields are
' declared WithEvents, any handler in this partial class that names one in a Handles clause is
' attached when that field is assigned. The DesignerGenerated attribute marks the class as
' maintained by the Windows Forms designer.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SegundoOrden
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before anything else here, because every control field below
    ''' stays Nothing until it is assigned, and touching one earlier raises a
    ''' NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form still runs its own cleanup even if releasing
        ' the container throws.
        Try
            ' The container is released only on an explicit Dispose call, where disposing is True,
            ' and never from a finalizer; the Nothing check covers a form whose container was
            ' never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets other code in the same assembly reach these controls directly, and WithEvents
    ''' lets their events be handled through Handles clauses.
    ''' </summary>
    Friend WithEvents btnTexto As System.Windows.Forms.Button
    Friend WithEvents pbxTexto As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoFinal As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmMryInt As System.Windows.Forms.Label
    Friend WithEvents txtMryInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMrxInt As System.Windows.Forms.Label
    Friend WithEvents txtMrxInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPeXInt As System.Windows.Forms.Label
    Friend WithEvents txtPeXInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPeYInt As System.Windows.Forms.Label
    Friend WithEvents txtPeYInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPrInt As System.Windows.Forms.Label
    Friend WithEvents txtPrInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPe1yInt As System.Windows.Forms.Label
    Friend WithEvents txtPe1yInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPe1xInt As System.Windows.Forms.Label
    Friend WithEvents txtPe1xInt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This text box is declared before its label, unlike the pairs above; declaration order does
    ''' not affect where the controls appear on the form.
    ''' </summary>
    Friend WithEvents txtPstoryInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPstoryInt As System.Windows.Forms.Label
    Friend WithEvents lblcmPltxInt As System.Windows.Forms.Label
    Friend WithEvents txtPltxInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMltxInt As System.Windows.Forms.Label
    Friend WithEvents txtMltxInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMntxInt As System.Windows.Forms.Label
    Friend WithEvents txtMntxInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPltyInt As System.Windows.Forms.Label
    Friend WithEvents txtPltyInt As System.Windows.Forms.TextBox
    Friend WithEvents txtMltYInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMltYInt As System.Windows.Forms.Label
    Friend WithEvents txtMntYInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMntYInt As System.Windows.Forms.Label
    Friend WithEvents txtHxInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmHxInt As System.Windows.Forms.Label
    Friend WithEvents txtHyInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmHyInt As System.Windows.Forms.Label
    Friend WithEvents lblCortanteHx As System.Windows.Forms.Label
    Friend WithEvents lblCortanteHy As System.Windows.Forms.Label
    Friend WithEvents lblcmPntInt As System.Windows.Forms.Label
    Friend WithEvents txtPntInt As System.Windows.Forms.TextBox
    Friend WithEvents lblPAxial As System.Windows.Forms.Label
    Friend WithEvents lblcmPnt As System.Windows.Forms.Label
    Friend WithEvents lblPnt As System.Windows.Forms.Label
    Friend WithEvents txtPnt As System.Windows.Forms.TextBox
    Friend WithEvents pbxPeX As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetreroInicial As System.Windows.Forms.Label
    Friend WithEvents lblLetreroFactoresAmplificacion As System.Windows.Forms.Label
    Friend WithEvents lblLetreroB2x As System.Windows.Forms.Label
    Friend WithEvents lblEulerX As System.Windows.Forms.Label
    Friend WithEvents lblK1 As System.Windows.Forms.Label
    Friend WithEvents lblLetreroB1X As System.Windows.Forms.Label
    Friend WithEvents lblLetreroMxuox As System.Windows.Forms.Label
    Friend WithEvents lblEulerY As System.Windows.Forms.Label
    Friend WithEvents lblLetreroB2y As System.Windows.Forms.Label
    Friend WithEvents lblLetreroB1Y As System.Windows.Forms.Label
    Friend WithEvents lblLetreroPr As System.Windows.Forms.Label
    Friend WithEvents lblLetreroEulenEntreY As System.Windows.Forms.Label
    Friend WithEvents lblLetreroMxuoy As System.Windows.Forms.Label
    ''' <summary>
    ''' Label1 keeps a default-style name, unlike the prefixed names of the other controls.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCargas As System.Windows.Forms.Button
    Friend WithEvents pbxTextoMrx As System.Windows.Forms.PictureBox
End Class

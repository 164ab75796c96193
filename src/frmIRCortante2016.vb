' Holds the designer-side half of a Windows Forms form: the constructor, the disposal override and
' one field for each text box, label, picture box and group box on the form. The constructor calls
' InitializeComponent, and until that runs, every control field below is Nothing. Dispose releases
' the component container before the base form is torn down. All the control fields are declared
' Friend WithEvents. Friend lets any code in the same assembly read or replace them, and
' WithEvents lets Handles clauses attach event handlers to them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmIRCortante2016
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first in the constructor, because any code that touches a
    ''' control field before it runs gets a null reference.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form is always disposed, even if disposing the
        ' container throws.
        Try
            ' When disposing is False the call comes from finalization, where other managed
            ' objects may already be gone, so the container is left alone. The container is also
            ' skipped when it is Nothing, which happens if no component was ever added to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs on both paths, so the base form always releases its handle and child
            ' controls exactly once per call.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these are WithEvents fields, assigning a new control to one detaches the
    ''' Handles-based handlers from the old control and attaches them to the new one. Replacing a
    ''' control therefore keeps its event wiring without extra code.
    ''' </summary>
    Friend WithEvents txttp As System.Windows.Forms.TextBox
    Friend WithEvents txtb As System.Windows.Forms.TextBox
    Friend WithEvents lbltp2 As System.Windows.Forms.Label
    Friend WithEvents lblta2 As System.Windows.Forms.Label
    Friend WithEvents lblb1 As System.Windows.Forms.Label
    Friend WithEvents lblb2 As System.Windows.Forms.Label
    Friend WithEvents lbld2 As System.Windows.Forms.Label
    Friend WithEvents lblta1 As System.Windows.Forms.Label
    Friend WithEvents lbltp1 As System.Windows.Forms.Label
    Friend WithEvents lbld1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The PictureBox fields carry no values of their own, so code reading results works only with
    ''' the TextBox fields.
    ''' </summary>
    Friend WithEvents pbxTexto1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoSinAtiesadores As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmVnSinInt As System.Windows.Forms.Label
    Friend WithEvents txtVnSinInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmVrTenInt As System.Windows.Forms.Label
    Friend WithEvents lblcmVnPerfilInt As System.Windows.Forms.Label
    Friend WithEvents txtVnPerfilInt As System.Windows.Forms.TextBox
    Friend WithEvents txtVrTenInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmVrPerfilInt As System.Windows.Forms.Label
    Friend WithEvents txtVrPerfilInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmVnTInt As System.Windows.Forms.Label
    Friend WithEvents txtVnTInt As System.Windows.Forms.TextBox
    Friend WithEvents txtFyInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFyInt As System.Windows.Forms.Label
    Friend WithEvents pbx10Vn As System.Windows.Forms.PictureBox
    Friend WithEvents pbxMenor246 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxMayor246 As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetreroConAtiesadores As System.Windows.Forms.Label
    Friend WithEvents txth As System.Windows.Forms.TextBox
    Friend WithEvents lblh As System.Windows.Forms.Label
    Friend WithEvents lblSeparacion As System.Windows.Forms.Label
    Friend WithEvents lblPeralteAlma As System.Windows.Forms.Label
    Friend WithEvents lblResistenciaCon As System.Windows.Forms.Label
    Friend WithEvents lblAcero As System.Windows.Forms.Label
    Friend WithEvents pbxta11menor As System.Windows.Forms.PictureBox
    Friend WithEvents pbxhta11Mayor As System.Windows.Forms.PictureBox
    Friend WithEvents pbxVr10 As System.Windows.Forms.PictureBox
    Friend WithEvents txtCv211 As System.Windows.Forms.TextBox
    Friend WithEvents pbxCv211 As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmVn115ahInt As System.Windows.Forms.Label
    Friend WithEvents txtVn115ahInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmVn115ah As System.Windows.Forms.Label
    Friend WithEvents txtVn115ah As System.Windows.Forms.TextBox
    Friend WithEvents pbxVn115ah As System.Windows.Forms.PictureBox
    Friend WithEvents lblSi11Ten As System.Windows.Forms.Label
    Friend WithEvents pbxhtamenor11 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Despite its txt prefix, this field is typed as a PictureBox, so code that uses it gets
    ''' PictureBox members such as Image, not a Text value to parse.
    ''' </summary>
    Friend WithEvents txtAabtpMenor As System.Windows.Forms.PictureBox
    Friend WithEvents pbxAabtMayor As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmVnConInt As System.Windows.Forms.Label
    Friend WithEvents txtVnConInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmVnCon As System.Windows.Forms.Label
    Friend WithEvents txtVnCon As System.Windows.Forms.TextBox
    Friend WithEvents pbxVnCon As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetreroRelacionMenores As System.Windows.Forms.Label
    Friend WithEvents lblLetreroRelacionMayores As System.Windows.Forms.Label
    Friend WithEvents lblVrTen As System.Windows.Forms.Label
    Friend WithEvents txtVrConInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmVrConInt As System.Windows.Forms.Label
    Friend WithEvents lblcmVrCon As System.Windows.Forms.Label
    Friend WithEvents txtVrCon As System.Windows.Forms.TextBox
    Friend WithEvents pbxVrCon As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetreroah3Tension As System.Windows.Forms.Label
    Friend WithEvents pbxVnSin As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A GroupBox owns the controls placed in it, so hiding or disabling it hides or disables all
    ''' of them at once.
    ''' </summary>
    Friend WithEvents grbDimensiones As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The fields ending in 3PL make up a second set of text boxes and labels that parallels the
    ''' unsuffixed txttp, txtb and txth fields above. Adding a control to one set without its
    ''' counterpart breaks that pairing.
    ''' </summary>
    Friend WithEvents txth3PL As System.Windows.Forms.TextBox
    Friend WithEvents lblcmh3PL As System.Windows.Forms.Label
    Friend WithEvents lblh3PL As System.Windows.Forms.Label
    Friend WithEvents txtta3PL As System.Windows.Forms.TextBox
    Friend WithEvents txtd3PL As System.Windows.Forms.TextBox
    Friend WithEvents txttp3PL As System.Windows.Forms.TextBox
    Friend WithEvents txtb3PL As System.Windows.Forms.TextBox
    Friend WithEvents lblcmtp3PL As System.Windows.Forms.Label
    Friend WithEvents lblcmta3PL As System.Windows.Forms.Label
    Friend WithEvents lblb3PL As System.Windows.Forms.Label
    Friend WithEvents lblcmbp As System.Windows.Forms.Label
    Friend WithEvents lblcmd3PL As System.Windows.Forms.Label
    Friend WithEvents lblta3PL As System.Windows.Forms.Label
    Friend WithEvents lbltp3PL As System.Windows.Forms.Label
    Friend WithEvents lbld3PL As System.Windows.Forms.Label
    Friend WithEvents lblLetreroMayor11 As System.Windows.Forms.Label
    Friend WithEvents lblLetrero11 As System.Windows.Forms.Label
    Friend WithEvents pbxAabtmenor As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Any control added to the form needs a matching field here, or handlers and other code cannot
    ''' reach it by name.
    ''' </summary>
    Friend WithEvents pbx3PL As System.Windows.Forms.PictureBox
End Class

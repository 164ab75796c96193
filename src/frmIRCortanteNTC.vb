' Defines a Windows Forms window as a partial class, and this designer-maintained part declares
' its labels, text boxes, picture boxes and group boxes and manages their lifetime. The
' constructor builds the controls through InitializeComponent, and after that each field below
' refers to a live control. Dispose tears down the designer's component container first and then
' lets the base form release the window and its child controls. The WithEvents fields let other
' parts of the same partial class attach handlers declaratively.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmIRCortanteNTC
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared WithEvents so that a method elsewhere in this partial class can
    ''' subscribe to its events with a Handles clause instead of AddHandler. Every field stays
    ''' Nothing until InitializeComponent assigns it, so reading one before that call raises a
    ''' NullReferenceException. Reassigning a WithEvents field later moves any Handles-bound
    ''' handlers to the new control.
    ''' </summary>
    Friend WithEvents txtb As System.Windows.Forms.TextBox
    Friend WithEvents lbltp2 As System.Windows.Forms.Label
    Friend WithEvents lblta2 As System.Windows.Forms.Label
    Friend WithEvents lblb1 As System.Windows.Forms.Label
    Friend WithEvents lblb2 As System.Windows.Forms.Label
    Friend WithEvents lbld2 As System.Windows.Forms.Label
    Friend WithEvents lblta1 As System.Windows.Forms.Label
    Friend WithEvents lbltp1 As System.Windows.Forms.Label
    Friend WithEvents lbld1 As System.Windows.Forms.Label
    Friend WithEvents pbxTexto1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoSinAtiesadores As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmVnSinInt As System.Windows.Forms.Label
    Friend WithEvents txtVnSinInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmVrSinInt As System.Windows.Forms.Label
    Friend WithEvents lblcmVnConInt As System.Windows.Forms.Label
    Friend WithEvents txtVnConInt As System.Windows.Forms.TextBox
    Friend WithEvents txtVrSinInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmVrConInt As System.Windows.Forms.Label
    Friend WithEvents txtVrConInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmVnTInt As System.Windows.Forms.Label
    Friend WithEvents txtVnTInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmVrTInt As System.Windows.Forms.Label
    Friend WithEvents txtVrTInt As System.Windows.Forms.TextBox
    Friend WithEvents txtFyInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFyInt As System.Windows.Forms.Label
    Friend WithEvents pbx10Vn As System.Windows.Forms.PictureBox
    Friend WithEvents pbxMenor246 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxMayor246 As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetrero246 As System.Windows.Forms.Label
    Friend WithEvents lblLetreroConAtiesadores As System.Windows.Forms.Label
    Friend WithEvents txth As System.Windows.Forms.TextBox
    Friend WithEvents lblh As System.Windows.Forms.Label
    Friend WithEvents lblSeparacion As System.Windows.Forms.Label
    Friend WithEvents lblPeralteAlma As System.Windows.Forms.Label
    Friend WithEvents lblResistenciaAlma As System.Windows.Forms.Label
    Friend WithEvents lblResistenciaZonaTension As System.Windows.Forms.Label
    Friend WithEvents lblAcero As System.Windows.Forms.Label
    Friend WithEvents lblResistenciasSin As System.Windows.Forms.Label
    Friend WithEvents lblah3 As System.Windows.Forms.Label
    Friend WithEvents pbxta11menor As System.Windows.Forms.PictureBox
    Friend WithEvents pbxhta11Mayor As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A GroupBox is a container control: any control added to its Controls collection moves, hides
    ''' and is disposed together with it. Adding a control to the box, rather than to the form
    ''' directly, changes its coordinate origin to the box's client area.
    ''' </summary>
    Friend WithEvents grbSeccionAtiesadores As System.Windows.Forms.GroupBox
    Friend WithEvents pbx3PL As System.Windows.Forms.PictureBox
    Friend WithEvents grbDimensiones As System.Windows.Forms.GroupBox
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
    Friend WithEvents lblh3P As System.Windows.Forms.Label
    Friend WithEvents txth3P As System.Windows.Forms.TextBox
    Friend WithEvents lblcmh3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents lblAreaAlma23PL As System.Windows.Forms.Label
    Friend WithEvents lblAreaAlma3PL As System.Windows.Forms.Label
    Friend WithEvents lblAreaAlma13PL As System.Windows.Forms.Label
    Friend WithEvents lblah3PL As System.Windows.Forms.Label
    Friend WithEvents lblah13PL As System.Windows.Forms.Label
    Friend WithEvents lblht3PL As System.Windows.Forms.Label
    Friend WithEvents lblht13PL As System.Windows.Forms.Label
    Friend WithEvents lblcmAtotal3PL As System.Windows.Forms.Label
    Friend WithEvents lblAtotal3PL As System.Windows.Forms.Label
    Friend WithEvents lblAg3PL As System.Windows.Forms.Label
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents lbla As System.Windows.Forms.Label
    Friend WithEvents txta As System.Windows.Forms.TextBox
    Friend WithEvents lblcma As System.Windows.Forms.Label
    Friend WithEvents pbxVr10 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' InitializeComponent must be the first call here. Any initialization code added after it can
    ''' safely touch the control fields, while code placed before it would still see them as
    ''' Nothing.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees that the base disposal runs even if disposing the component
        ' container throws an exception.
        Try
            ' The components container is only created when the designer adds non-visual
            ' components, so it may be Nothing. When disposing is False the call comes from the
            ' finalizer, and managed objects must not be touched, so the container is left alone
            ' in that case.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Disposing the base Form destroys its window handle and disposes the controls in its
            ' Controls collection. It runs whichever way the guarded block above ends.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

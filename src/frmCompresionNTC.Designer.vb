<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCompresionNTC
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

    Friend WithEvents pbxRc As System.Windows.Forms.PictureBox
    Friend WithEvents lblEsfuerzoMenorX As System.Windows.Forms.Label
    Friend WithEvents pbxFex As System.Windows.Forms.PictureBox
    Friend WithEvents lblResistenciaMaxima As System.Windows.Forms.Label
    Friend WithEvents lblcmRcInt As System.Windows.Forms.Label
    Friend WithEvents txtRcInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmRc As System.Windows.Forms.Label
    Friend WithEvents txtRc As System.Windows.Forms.TextBox
    Friend WithEvents lblFnCompresion As System.Windows.Forms.Label
    Friend WithEvents lblLetrero673MenorB As System.Windows.Forms.Label
    Friend WithEvents lblcmPnInt As System.Windows.Forms.Label
    Friend WithEvents txtPnInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPn As System.Windows.Forms.Label
    Friend WithEvents txtPn As System.Windows.Forms.TextBox
    Friend WithEvents txtLamdaaPatines As System.Windows.Forms.TextBox
    Friend WithEvents pbx673 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLamdaaAlma As System.Windows.Forms.PictureBox
    Friend WithEvents pbxPn As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLamdaaPatines As System.Windows.Forms.PictureBox
    Friend WithEvents btnAdelante As System.Windows.Forms.Button
    Friend WithEvents lblLetreroLamdaP As System.Windows.Forms.Label
    Friend WithEvents lblCalculaAe As System.Windows.Forms.Label
    Friend WithEvents lblPandeoLocal As System.Windows.Forms.Label
    Friend WithEvents lblXmin As System.Windows.Forms.Label
    Friend WithEvents txtXMin As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFezInt As System.Windows.Forms.Label
    Friend WithEvents txtFezInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFez As System.Windows.Forms.Label
    Friend WithEvents txtFez As System.Windows.Forms.TextBox
    Friend WithEvents pbxFez As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetreroPandeoFlexion As System.Windows.Forms.Label
    Friend WithEvents lblcmFexInt As System.Windows.Forms.Label
    Friend WithEvents txtFexInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFex As System.Windows.Forms.Label
    Friend WithEvents txtFex As System.Windows.Forms.TextBox
    Friend WithEvents lblKLx As System.Windows.Forms.Label
    Friend WithEvents txtKlx As System.Windows.Forms.TextBox
    Friend WithEvents txtKx As System.Windows.Forms.TextBox
    Friend WithEvents lblKx As System.Windows.Forms.Label
    Friend WithEvents txtLx As System.Windows.Forms.TextBox
    Friend WithEvents lblcmLx As System.Windows.Forms.Label
    Friend WithEvents lblLx As System.Windows.Forms.Label
    Friend WithEvents lblcmh As System.Windows.Forms.Label
    Friend WithEvents txth As System.Windows.Forms.TextBox
    Friend WithEvents lblh As System.Windows.Forms.Label
    Friend WithEvents lblPandeoAlma As System.Windows.Forms.Label
    Friend WithEvents lblCalculaQs As System.Windows.Forms.Label
    Friend WithEvents txthta As System.Windows.Forms.TextBox
    Friend WithEvents pbxhta As System.Windows.Forms.PictureBox
    Friend WithEvents pbxbtp As System.Windows.Forms.PictureBox
    Friend WithEvents txtbtp As System.Windows.Forms.TextBox
    Friend WithEvents lblRelacionesSeccion As System.Windows.Forms.Label
    Friend WithEvents lblLetreroAnchoEspesor As System.Windows.Forms.Label
    Friend WithEvents txtLra As System.Windows.Forms.TextBox
    Friend WithEvents txtLpp As System.Windows.Forms.TextBox
    Friend WithEvents pbxLra As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLpp As System.Windows.Forms.PictureBox
    Friend WithEvents txtXx As System.Windows.Forms.TextBox
    Friend WithEvents pbxXx As System.Windows.Forms.PictureBox
    Friend WithEvents txtXy As System.Windows.Forms.TextBox
    Friend WithEvents pbxXy As System.Windows.Forms.PictureBox
    Friend WithEvents pbxFey As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmFeyInt As System.Windows.Forms.Label
    Friend WithEvents txtFeyInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFey As System.Windows.Forms.Label
    Friend WithEvents txtFey As System.Windows.Forms.TextBox
    Friend WithEvents txtXz As System.Windows.Forms.TextBox
    Friend WithEvents pbxXz As System.Windows.Forms.PictureBox
    Friend WithEvents pbxRcAe As System.Windows.Forms.PictureBox
    Friend WithEvents pbxRcAg As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmbp As System.Windows.Forms.Label
    Friend WithEvents txtbp As System.Windows.Forms.TextBox
    Friend WithEvents lblBp As System.Windows.Forms.Label
    Friend WithEvents lblcmtp As System.Windows.Forms.Label
    Friend WithEvents txttp As System.Windows.Forms.TextBox
    Friend WithEvents lbltp As System.Windows.Forms.Label
    Friend WithEvents lblcmta As System.Windows.Forms.Label
    Friend WithEvents txtta As System.Windows.Forms.TextBox
    Friend WithEvents lblta As System.Windows.Forms.Label
    Friend WithEvents pbx673menor As System.Windows.Forms.PictureBox
    Friend WithEvents pbx673mayor As System.Windows.Forms.PictureBox
    Friend WithEvents txtropatin As System.Windows.Forms.TextBox
    Friend WithEvents pbxropatin As System.Windows.Forms.PictureBox
    Friend WithEvents txtroAlma As System.Windows.Forms.TextBox
    Friend WithEvents pbxroAlma As System.Windows.Forms.PictureBox
    Friend WithEvents pbxrob As System.Windows.Forms.PictureBox
    Friend WithEvents pbxroa As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmroa As System.Windows.Forms.Label
    Friend WithEvents txtroa As System.Windows.Forms.TextBox
    Friend WithEvents pbxheh As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmheh As System.Windows.Forms.Label
    Friend WithEvents txtheh As System.Windows.Forms.TextBox
    Friend WithEvents pbxbeb As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmbeb As System.Windows.Forms.Label
    Friend WithEvents txtbeb As System.Windows.Forms.TextBox
    Friend WithEvents lblRevisionPandeoLocal As System.Windows.Forms.Label
    Friend WithEvents pbxbeigual As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetreroRoPatin As System.Windows.Forms.Label
    Friend WithEvents lblcmrob As System.Windows.Forms.Label
    Friend WithEvents txtrob As System.Windows.Forms.TextBox
    Friend WithEvents lblLetreroLamdaA As System.Windows.Forms.Label
    Friend WithEvents lblLetrero673menorA As System.Windows.Forms.Label
    Friend WithEvents pbx673A As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetreroRoAlma As System.Windows.Forms.Label
    Friend WithEvents lblcmAe As System.Windows.Forms.Label
    Friend WithEvents txtAe As System.Windows.Forms.TextBox
    Friend WithEvents pbxAe As System.Windows.Forms.PictureBox
    Friend WithEvents pbxAebh As System.Windows.Forms.PictureBox
    Friend WithEvents pbxAemenosh As System.Windows.Forms.PictureBox
    Friend WithEvents pbxAemenosb As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetreroRevisionPandeo As System.Windows.Forms.Label
    Friend WithEvents txtNx As System.Windows.Forms.TextBox
    Friend WithEvents lblNx As System.Windows.Forms.Label
    Friend WithEvents txtNy As System.Windows.Forms.TextBox
    Friend WithEvents lblNy As System.Windows.Forms.Label
    Friend WithEvents txtNz As System.Windows.Forms.TextBox
    Friend WithEvents lblNz As System.Windows.Forms.Label
    Friend WithEvents lblLetreroFlexionTorsion As System.Windows.Forms.Label
    Friend WithEvents lblcmrx As System.Windows.Forms.Label
    Friend WithEvents txtrx As System.Windows.Forms.TextBox
    Friend WithEvents lblrx As System.Windows.Forms.Label
    Friend WithEvents txtLamdaaAlma As System.Windows.Forms.TextBox
    Friend WithEvents lblcmAg As System.Windows.Forms.Label
    Friend WithEvents txtAg As System.Windows.Forms.TextBox
    Friend WithEvents lblAg As System.Windows.Forms.Label
    Friend WithEvents lblLy As System.Windows.Forms.Label
    Friend WithEvents lblcmLy As System.Windows.Forms.Label
    Friend WithEvents txtLy As System.Windows.Forms.TextBox
    Friend WithEvents lblKy As System.Windows.Forms.Label
    Friend WithEvents txtKy As System.Windows.Forms.TextBox
    Friend WithEvents txtKly As System.Windows.Forms.TextBox
    Friend WithEvents lblKly As System.Windows.Forms.Label
    Friend WithEvents lblLetreroInicial As System.Windows.Forms.Label
    Friend WithEvents lblry As System.Windows.Forms.Label
    Friend WithEvents txtry As System.Windows.Forms.TextBox
    Friend WithEvents lblcmry As System.Windows.Forms.Label
End Class

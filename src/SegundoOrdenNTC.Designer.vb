<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SegundoOrdenNTC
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

    Friend WithEvents lblcmPcvInt As System.Windows.Forms.Label
    Friend WithEvents txtPcvInt As System.Windows.Forms.TextBox
    Friend WithEvents lblPAxial As System.Windows.Forms.Label
    Friend WithEvents lblcmPcv As System.Windows.Forms.Label
    Friend WithEvents lblPu As System.Windows.Forms.Label
    Friend WithEvents txtPcv As System.Windows.Forms.TextBox
    Friend WithEvents txtPstoryInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPstoryInt As System.Windows.Forms.Label
    Friend WithEvents lblcmPe1xInt As System.Windows.Forms.Label
    Friend WithEvents txtPe1xInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPe1yInt As System.Windows.Forms.Label
    Friend WithEvents txtPe1yInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMuoxInt As System.Windows.Forms.Label
    Friend WithEvents txtMuoxInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMxuoyInt As System.Windows.Forms.Label
    Friend WithEvents txtMxuoyInt As System.Windows.Forms.TextBox
    Friend WithEvents btnCargas As System.Windows.Forms.Button
    Friend WithEvents btnTexto As System.Windows.Forms.Button
    Friend WithEvents pbxMxuoy As System.Windows.Forms.PictureBox
    Friend WithEvents pbxPe1y As System.Windows.Forms.PictureBox
    Friend WithEvents pbxB1y As System.Windows.Forms.PictureBox
    Friend WithEvents pbxB2y As System.Windows.Forms.PictureBox
    Friend WithEvents pbxIesY As System.Windows.Forms.PictureBox
    Friend WithEvents pbxMuox As System.Windows.Forms.PictureBox
    Friend WithEvents pbxPe1x As System.Windows.Forms.PictureBox
    Friend WithEvents pbxB1x As System.Windows.Forms.PictureBox
    Friend WithEvents pbxB2x As System.Windows.Forms.PictureBox
    Friend WithEvents pbxIesX As System.Windows.Forms.PictureBox
    Friend WithEvents pbxEjemplo As System.Windows.Forms.PictureBox
    Friend WithEvents btnAdelante As System.Windows.Forms.Button
    Friend WithEvents txtB2y As System.Windows.Forms.TextBox
    Friend WithEvents txtB1y As System.Windows.Forms.TextBox
    Friend WithEvents lblIx As System.Windows.Forms.Label
    Friend WithEvents lblIy As System.Windows.Forms.Label
    Friend WithEvents txtIx As System.Windows.Forms.TextBox
    Friend WithEvents txtIy As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPe1y As System.Windows.Forms.Label
    Friend WithEvents lblcmIy As System.Windows.Forms.Label
    Friend WithEvents lblcmIx As System.Windows.Forms.Label
    Friend WithEvents txtPe1y As System.Windows.Forms.TextBox
    Friend WithEvents lblLy As System.Windows.Forms.Label
    Friend WithEvents txtLy As System.Windows.Forms.TextBox
    Friend WithEvents lblcmLy As System.Windows.Forms.Label
    Friend WithEvents lblcmMxuoy As System.Windows.Forms.Label
    Friend WithEvents txtMxuoy As System.Windows.Forms.TextBox
    Friend WithEvents lblLx As System.Windows.Forms.Label
    Friend WithEvents txtLx As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMuox As System.Windows.Forms.Label
    Friend WithEvents lblcmLx As System.Windows.Forms.Label
    Friend WithEvents txtMuox As System.Windows.Forms.TextBox
    Friend WithEvents txtB2x As System.Windows.Forms.TextBox
    Friend WithEvents txtIesX As System.Windows.Forms.TextBox
    Friend WithEvents txtB1x As System.Windows.Forms.TextBox
    Friend WithEvents lblPstory As System.Windows.Forms.Label
    Friend WithEvents txtPstory As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPstory As System.Windows.Forms.Label
    Friend WithEvents lblcmPe1x As System.Windows.Forms.Label
    Friend WithEvents lblCargaVertical As System.Windows.Forms.Label
    Friend WithEvents txtPe1x As System.Windows.Forms.TextBox
    Friend WithEvents lblLetreroK As System.Windows.Forms.Label
    Friend WithEvents grbY As System.Windows.Forms.GroupBox
    Friend WithEvents lblCortanteHy As System.Windows.Forms.Label
    Friend WithEvents lblcmPltyInt As System.Windows.Forms.Label
    Friend WithEvents txtHyInt As System.Windows.Forms.TextBox
    Friend WithEvents txtPltyInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmHyInt As System.Windows.Forms.Label
    Friend WithEvents txtMltYInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMltYInt As System.Windows.Forms.Label
    Friend WithEvents txtMntYInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMntYInt As System.Windows.Forms.Label
    Friend WithEvents lblPy As System.Windows.Forms.Label
    Friend WithEvents lblcmPlty As System.Windows.Forms.Label
    Friend WithEvents txtPlty As System.Windows.Forms.TextBox
    Friend WithEvents lblPlty As System.Windows.Forms.Label
    Friend WithEvents lblHy As System.Windows.Forms.Label
    Friend WithEvents lblDespY As System.Windows.Forms.Label
    Friend WithEvents lblcmDeltaY As System.Windows.Forms.Label
    Friend WithEvents txtHy As System.Windows.Forms.TextBox
    Friend WithEvents lblDeltaY As System.Windows.Forms.Label
    Friend WithEvents lblcmHy As System.Windows.Forms.Label
    Friend WithEvents txtMltY As System.Windows.Forms.TextBox
    Friend WithEvents txtDeltaY As System.Windows.Forms.TextBox
    Friend WithEvents lblMCHY As System.Windows.Forms.Label
    Friend WithEvents lblMCVY As System.Windows.Forms.Label
    Friend WithEvents lblcmMltY As System.Windows.Forms.Label
    Friend WithEvents lblMntY As System.Windows.Forms.Label
    Friend WithEvents lblMltY As System.Windows.Forms.Label
    Friend WithEvents txtMntY As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMntY As System.Windows.Forms.Label
    Friend WithEvents grbX As System.Windows.Forms.GroupBox
    Friend WithEvents lblCortanteHx As System.Windows.Forms.Label
    Friend WithEvents lblcmPltxInt As System.Windows.Forms.Label
    Friend WithEvents txtHxInt As System.Windows.Forms.TextBox
    Friend WithEvents txtPltxInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMltxInt As System.Windows.Forms.Label
    Friend WithEvents lblcmHxInt As System.Windows.Forms.Label
    Friend WithEvents txtMltxInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMntxInt As System.Windows.Forms.Label
    Friend WithEvents txtMntxInt As System.Windows.Forms.TextBox
    Friend WithEvents lblDespX As System.Windows.Forms.Label
    Friend WithEvents lblDeltaX As System.Windows.Forms.Label
    Friend WithEvents txtDeltaX As System.Windows.Forms.TextBox
    Friend WithEvents lblcmDeltaX As System.Windows.Forms.Label
    Friend WithEvents lblMCVX As System.Windows.Forms.Label
    Friend WithEvents lblMntx As System.Windows.Forms.Label
    Friend WithEvents lblHx As System.Windows.Forms.Label
    Friend WithEvents lblcmMntx As System.Windows.Forms.Label
    Friend WithEvents txtMntx As System.Windows.Forms.TextBox
    Friend WithEvents txtHx As System.Windows.Forms.TextBox
    Friend WithEvents lblcmHx As System.Windows.Forms.Label
    Friend WithEvents lblMCHX As System.Windows.Forms.Label
    Friend WithEvents lblMltx As System.Windows.Forms.Label
    Friend WithEvents lblcmMltx As System.Windows.Forms.Label
    Friend WithEvents txtMltx As System.Windows.Forms.TextBox
    Friend WithEvents lblPx As System.Windows.Forms.Label
    Friend WithEvents lblcmPltx As System.Windows.Forms.Label
    Friend WithEvents txtPltx As System.Windows.Forms.TextBox
    Friend WithEvents lblPltx As System.Windows.Forms.Label
    Friend WithEvents lblAltura As System.Windows.Forms.Label
    Friend WithEvents lblL As System.Windows.Forms.Label
    Friend WithEvents txtL As System.Windows.Forms.TextBox
    Friend WithEvents lblcmL As System.Windows.Forms.Label
    Friend WithEvents lblcmMxuoxInt As System.Windows.Forms.Label
    Friend WithEvents txtMxuoxInt As System.Windows.Forms.TextBox
    Friend WithEvents pbxMxuox As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmMxuox As System.Windows.Forms.Label
    Friend WithEvents txtMxuox As System.Windows.Forms.TextBox
    Friend WithEvents lblQ As System.Windows.Forms.Label
    Friend WithEvents lblcmMuoyInt As System.Windows.Forms.Label
    Friend WithEvents txtMuoyInt As System.Windows.Forms.TextBox
    Friend WithEvents pbxMuoy As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmMuoy As System.Windows.Forms.Label
    Friend WithEvents txtMuoy As System.Windows.Forms.TextBox
    Friend WithEvents lblLetreroCm As System.Windows.Forms.Label
    Friend WithEvents lblcmPuInt As System.Windows.Forms.Label
    Friend WithEvents txtPuInt As System.Windows.Forms.TextBox
    Friend WithEvents pbxPu As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmPu As System.Windows.Forms.Label
    Friend WithEvents txtPu As System.Windows.Forms.TextBox
    Friend WithEvents txtIesY As System.Windows.Forms.TextBox
    Friend WithEvents lblLetreroInicial As System.Windows.Forms.Label
    Friend WithEvents lblLetreroFactoresAmplificacion As System.Windows.Forms.Label
    Friend WithEvents lblLetreroIndiceY As System.Windows.Forms.Label
    Friend WithEvents lblLetreroMuox As System.Windows.Forms.Label
    Friend WithEvents lblLetreroB2x As System.Windows.Forms.Label
    Friend WithEvents lblLetreroMxuox As System.Windows.Forms.Label
    Friend WithEvents lblEulerX As System.Windows.Forms.Label
    Friend WithEvents lblLetreroB1X As System.Windows.Forms.Label
    Friend WithEvents lblLetreroMuoy As System.Windows.Forms.Label
    Friend WithEvents lblLetreroB2y As System.Windows.Forms.Label
    Friend WithEvents lblEulerY As System.Windows.Forms.Label
    Friend WithEvents lblLetreroB1Y As System.Windows.Forms.Label
    Friend WithEvents lblLetreroMxuoy As System.Windows.Forms.Label
    Friend WithEvents lblLetreroPu As System.Windows.Forms.Label
    Friend WithEvents lblLetreroIndiceX As System.Windows.Forms.Label
    Friend WithEvents pbxTexto As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoPuMxuoNTC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoB1NTC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoIesB2NTC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoMuoNTC As System.Windows.Forms.PictureBox
    Friend WithEvents pbxTextoMxuoxNTC As System.Windows.Forms.PictureBox
End Class

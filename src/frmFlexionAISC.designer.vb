<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFlexionAISC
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

    Friend WithEvents grbSeccion As System.Windows.Forms.GroupBox
    Friend WithEvents lblht As System.Windows.Forms.Label
    Friend WithEvents lblht1 As System.Windows.Forms.Label
    Friend WithEvents lblS2 As System.Windows.Forms.Label
    Friend WithEvents lblb2t As System.Windows.Forms.Label
    Friend WithEvents lblb2t1 As System.Windows.Forms.Label
    Friend WithEvents lblta2 As System.Windows.Forms.Label
    Friend WithEvents lblSx As System.Windows.Forms.Label
    Friend WithEvents lblb2 As System.Windows.Forms.Label
    Friend WithEvents lblS1 As System.Windows.Forms.Label
    Friend WithEvents lblta As System.Windows.Forms.Label
    Friend WithEvents lvlZ2 As System.Windows.Forms.Label
    Friend WithEvents lblta1 As System.Windows.Forms.Label
    Friend WithEvents lblZx As System.Windows.Forms.Label
    Friend WithEvents lblZ1 As System.Windows.Forms.Label
    Friend WithEvents lblb As System.Windows.Forms.Label
    Friend WithEvents lblb1 As System.Windows.Forms.Label
    Friend WithEvents lbltp2 As System.Windows.Forms.Label
    Friend WithEvents lblry2 As System.Windows.Forms.Label
    Friend WithEvents lbltp As System.Windows.Forms.Label
    Friend WithEvents lblry As System.Windows.Forms.Label
    Friend WithEvents lbltp1 As System.Windows.Forms.Label
    Friend WithEvents lblry1 As System.Windows.Forms.Label
    Friend WithEvents lbld2 As System.Windows.Forms.Label
    Friend WithEvents lbld As System.Windows.Forms.Label
    Friend WithEvents lbld1 As System.Windows.Forms.Label
    Friend WithEvents lblJ2 As System.Windows.Forms.Label
    Friend WithEvents lblJ As System.Windows.Forms.Label
    Friend WithEvents lblJ1 As System.Windows.Forms.Label
    Friend WithEvents lblCa2 As System.Windows.Forms.Label
    Friend WithEvents lblCa As System.Windows.Forms.Label
    Friend WithEvents lblCa1 As System.Windows.Forms.Label
    Friend WithEvents lblIy2 As System.Windows.Forms.Label
    Friend WithEvents lblIy As System.Windows.Forms.Label
    Friend WithEvents lblIy1 As System.Windows.Forms.Label
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents txtLra As System.Windows.Forms.TextBox
    Friend WithEvents txtLpa As System.Windows.Forms.TextBox
    Friend WithEvents txtLrp As System.Windows.Forms.TextBox
    Friend WithEvents txtLpp As System.Windows.Forms.TextBox
    Friend WithEvents pbxLpa As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLra As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLrp As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLpp As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetreroAnchoEspesor As System.Windows.Forms.Label
    Friend WithEvents lblPatinesCompctos As System.Windows.Forms.Label
    Friend WithEvents lblPatinesNoCompactos As System.Windows.Forms.Label
    Friend WithEvents lblAlmasNoCompactas As System.Windows.Forms.Label
    Friend WithEvents lblAlmasCompactas As System.Windows.Forms.Label
    Friend WithEvents lblLetreroMrFluencia As System.Windows.Forms.Label
    Friend WithEvents lblcmFluenciaInt As System.Windows.Forms.Label
    Friend WithEvents txtFluenciaInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFluencia As System.Windows.Forms.Label
    Friend WithEvents txtFluencia As System.Windows.Forms.TextBox
    Friend WithEvents pbxFluencia As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmMpInt As System.Windows.Forms.Label
    Friend WithEvents txtMpInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMp As System.Windows.Forms.Label
    Friend WithEvents txtMp As System.Windows.Forms.TextBox
    Friend WithEvents pbxMp As System.Windows.Forms.PictureBox
    Friend WithEvents lblFluencia As System.Windows.Forms.Label
    Friend WithEvents lblLetreroMp As System.Windows.Forms.Label
    Friend WithEvents lblLetreroLp As System.Windows.Forms.Label
    Friend WithEvents lblcmLb As System.Windows.Forms.Label
    Friend WithEvents txtLb As System.Windows.Forms.TextBox
    Friend WithEvents lblLb As System.Windows.Forms.Label
    Friend WithEvents txtLp As System.Windows.Forms.TextBox
    Friend WithEvents lblcmLp As System.Windows.Forms.Label
    Friend WithEvents pbxLp As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmLr As System.Windows.Forms.Label
    Friend WithEvents txtLr As System.Windows.Forms.TextBox
    Friend WithEvents pbxLr As System.Windows.Forms.PictureBox
    Friend WithEvents lblFormulas As System.Windows.Forms.Label
    Friend WithEvents lblcmrt As System.Windows.Forms.Label
    Friend WithEvents txtrt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmho As System.Windows.Forms.Label
    Friend WithEvents txtho As System.Windows.Forms.TextBox
    Friend WithEvents pbxrt As System.Windows.Forms.PictureBox
    Friend WithEvents pbxho As System.Windows.Forms.PictureBox
    Friend WithEvents lblLateralMn As System.Windows.Forms.Label
    Friend WithEvents lblcmMnLatInt As System.Windows.Forms.Label
    Friend WithEvents txtMnLatInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMnLat As System.Windows.Forms.Label
    Friend WithEvents txtMnLat As System.Windows.Forms.TextBox
    Friend WithEvents pbxMLat As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetreroPandeoLateral As System.Windows.Forms.Label
    Friend WithEvents txtCb As System.Windows.Forms.TextBox
    Friend WithEvents lblCb As System.Windows.Forms.Label
    Friend WithEvents lblLetreroLb As System.Windows.Forms.Label
    Friend WithEvents lblLetreroFcr As System.Windows.Forms.Label
    Friend WithEvents lblcmMFcrInt As System.Windows.Forms.Label
    Friend WithEvents txtMFcrInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMFcr As System.Windows.Forms.Label
    Friend WithEvents txtMFcr As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFcrInt As System.Windows.Forms.Label
    Friend WithEvents txtFcrInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFcr As System.Windows.Forms.Label
    Friend WithEvents txtFcr As System.Windows.Forms.TextBox
    Friend WithEvents pbxFcr As System.Windows.Forms.PictureBox
    Friend WithEvents pbxMFcr As System.Windows.Forms.PictureBox
    Friend WithEvents LblMrLateral As System.Windows.Forms.Label
    Friend WithEvents pbxMrLateral As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmMrLateralInt As System.Windows.Forms.Label
    Friend WithEvents txtMrLateralInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMrLateral As System.Windows.Forms.Label
    Friend WithEvents txtMrLateral As System.Windows.Forms.TextBox
    Friend WithEvents btnAdelante As System.Windows.Forms.Button
    Friend WithEvents lblLocal As System.Windows.Forms.Label
    Friend WithEvents lblcmMLocFcrInt As System.Windows.Forms.Label
    Friend WithEvents txtMLocFcrInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMLocInt As System.Windows.Forms.Label
    Friend WithEvents txtMLocInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMLocFcr As System.Windows.Forms.Label
    Friend WithEvents txtMLocFcr As System.Windows.Forms.TextBox
    Friend WithEvents txtkc As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMLoc As System.Windows.Forms.Label
    Friend WithEvents txtMLoc As System.Windows.Forms.TextBox
    Friend WithEvents pbxMLocFcr As System.Windows.Forms.PictureBox
    Friend WithEvents pbxkc As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLamdafLamdar As System.Windows.Forms.PictureBox
    Friend WithEvents pbxMLoc As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLamdapLamdaf As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetreroEntreLimites As System.Windows.Forms.Label
    Friend WithEvents lblLetreroMayorLimite As System.Windows.Forms.Label
    Friend WithEvents lblMrLocal As System.Windows.Forms.Label
    Friend WithEvents lblcmMrLocalInt As System.Windows.Forms.Label
    Friend WithEvents txtMrLocalInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMrLocal As System.Windows.Forms.Label
    Friend WithEvents txtMrLocal As System.Windows.Forms.TextBox
    Friend WithEvents pbxMrLocal As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmMrInt As System.Windows.Forms.Label
    Friend WithEvents txtMrInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMr As System.Windows.Forms.Label
    Friend WithEvents txtMr As System.Windows.Forms.TextBox
    Friend WithEvents lblResistencia As System.Windows.Forms.Label
    Friend WithEvents pbxResistenciaFlexion As System.Windows.Forms.PictureBox
    Friend WithEvents pbxSeccion As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetreroLateral As System.Windows.Forms.Label
    Friend WithEvents lblcmMcyInt As System.Windows.Forms.Label
    Friend WithEvents txtMcyInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmMcy As System.Windows.Forms.Label
    Friend WithEvents txtMcy As System.Windows.Forms.TextBox
    Friend WithEvents pbxMcy As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetreroMcy As System.Windows.Forms.Label
    Friend WithEvents pbxResistenciaFlexocom As System.Windows.Forms.PictureBox
    Friend WithEvents pbxResistencia As System.Windows.Forms.PictureBox
End Class

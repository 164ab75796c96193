<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFlexionNTC
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing Then
				If Not components Is Nothing Then
					components.Dispose()
				End If
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents lblLetreroMnMe As System.Windows.Forms.Label
	Friend WithEvents pbxLmayorLr As System.Windows.Forms.PictureBox
	Friend WithEvents lblcmLb As System.Windows.Forms.Label
	Friend WithEvents txtLb As System.Windows.Forms.TextBox
	Friend WithEvents lblLb As System.Windows.Forms.Label
	Friend WithEvents txtCb As System.Windows.Forms.TextBox
	Friend WithEvents lblCb As System.Windows.Forms.Label
	Friend WithEvents btnAdelante As System.Windows.Forms.Button
	Friend WithEvents lblcmMr As System.Windows.Forms.Label
	Friend WithEvents txtMr As System.Windows.Forms.TextBox
	Friend WithEvents pbxMr As System.Windows.Forms.PictureBox
	Friend WithEvents lblMrLocal As System.Windows.Forms.Label
	Friend WithEvents lblcmMrLocalInt As System.Windows.Forms.Label
	Friend WithEvents txtMrLocalInt As System.Windows.Forms.TextBox
	Friend WithEvents lblcmMrLocal As System.Windows.Forms.Label
	Friend WithEvents txtMrLocal As System.Windows.Forms.TextBox
	Friend WithEvents pbxMrLocal As System.Windows.Forms.PictureBox
	Friend WithEvents lblcmMLocInt As System.Windows.Forms.Label
	Friend WithEvents txtMLocInt As System.Windows.Forms.TextBox
	Friend WithEvents lblLocal As System.Windows.Forms.Label
	Friend WithEvents lblcmMLoc As System.Windows.Forms.Label
	Friend WithEvents txtMLoc As System.Windows.Forms.TextBox
	Friend WithEvents pbxMLoc As System.Windows.Forms.PictureBox
	Friend WithEvents pbxLamdapLamdaf As System.Windows.Forms.PictureBox
	Friend WithEvents LblMrLateral As System.Windows.Forms.Label
	Friend WithEvents pbxMrLateral As System.Windows.Forms.PictureBox
	Friend WithEvents lblcmMrLateralInt As System.Windows.Forms.Label
	Friend WithEvents txtMrLateralInt As System.Windows.Forms.TextBox
	Friend WithEvents lblcmMrLateral As System.Windows.Forms.Label
	Friend WithEvents txtMrLateral As System.Windows.Forms.TextBox
	Friend WithEvents lblcmMnMeInt As System.Windows.Forms.Label
	Friend WithEvents txtMnMeInt As System.Windows.Forms.TextBox
	Friend WithEvents lblcmMnMe As System.Windows.Forms.Label
	Friend WithEvents txtMnMe As System.Windows.Forms.TextBox
	Friend WithEvents pbxMnMe As System.Windows.Forms.PictureBox
	Friend WithEvents txtMnLateralInt As System.Windows.Forms.TextBox
	Friend WithEvents lblcmMnLateralInt As System.Windows.Forms.Label
	Friend WithEvents txtMnLateral As System.Windows.Forms.TextBox
	Friend WithEvents lblcmMnLateral As System.Windows.Forms.Label
	Friend WithEvents pbxMnLateral As System.Windows.Forms.PictureBox
	Friend WithEvents pbxMeMp As System.Windows.Forms.PictureBox
	Friend WithEvents txtMeInt As System.Windows.Forms.TextBox
	Friend WithEvents lblcmMeInt As System.Windows.Forms.Label
	Friend WithEvents txtMe As System.Windows.Forms.TextBox
	Friend WithEvents lblcmMe As System.Windows.Forms.Label
	Friend WithEvents pbxMe As System.Windows.Forms.PictureBox
	Friend WithEvents pbxLuLbLr As System.Windows.Forms.PictureBox
	Friend WithEvents lblLbLr As System.Windows.Forms.Label
	Friend WithEvents lblLetreroZx As System.Windows.Forms.Label
	Friend WithEvents lblcmMyInt As System.Windows.Forms.Label
	Friend WithEvents txtMyInt As System.Windows.Forms.TextBox
	Friend WithEvents lblcmMy As System.Windows.Forms.Label
	Friend WithEvents txtMy As System.Windows.Forms.TextBox
	Friend WithEvents pbxMy As System.Windows.Forms.PictureBox
	Friend WithEvents txtLr As System.Windows.Forms.TextBox
	Friend WithEvents lblcmLr As System.Windows.Forms.Label
	Friend WithEvents pbxLr As System.Windows.Forms.PictureBox
	Friend WithEvents txtLu As System.Windows.Forms.TextBox
	Friend WithEvents lblcmLu As System.Windows.Forms.Label
	Friend WithEvents pbxLu As System.Windows.Forms.PictureBox
	Friend WithEvents txtXu As System.Windows.Forms.TextBox
	Friend WithEvents pbxXu As System.Windows.Forms.PictureBox
	Friend WithEvents txtXr As System.Windows.Forms.TextBox
	Friend WithEvents pbxXr As System.Windows.Forms.PictureBox
	Friend WithEvents lblMrFluencia As System.Windows.Forms.Label
	Friend WithEvents lblcmFluenciaInt As System.Windows.Forms.Label
	Friend WithEvents txtFluenciaInt As System.Windows.Forms.TextBox
	Friend WithEvents lblcmFluencia As System.Windows.Forms.Label
	Friend WithEvents txtFluencia As System.Windows.Forms.TextBox
	Friend WithEvents pbxFluencia As System.Windows.Forms.PictureBox
	Friend WithEvents lblcmMpInt As System.Windows.Forms.Label
	Friend WithEvents txtMpInt As System.Windows.Forms.TextBox
	Friend WithEvents lblcmMp As System.Windows.Forms.Label
	Friend WithEvents txtMp As System.Windows.Forms.TextBox
	Friend WithEvents lblLpLr As System.Windows.Forms.Label
	Friend WithEvents pbxMp As System.Windows.Forms.PictureBox
	Friend WithEvents lblFluencia As System.Windows.Forms.Label
	Friend WithEvents pbxSeccion As System.Windows.Forms.PictureBox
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
	Friend WithEvents pbxMnMy As System.Windows.Forms.PictureBox
	Friend WithEvents pbxMnMp As System.Windows.Forms.PictureBox
	Friend WithEvents pbxMeMayor As System.Windows.Forms.PictureBox
	Friend WithEvents pbxMeMenor As System.Windows.Forms.PictureBox
	Friend WithEvents pbxXr1 As System.Windows.Forms.PictureBox
	Friend WithEvents pbxXu1 As System.Windows.Forms.PictureBox
	Friend WithEvents pbxXu3 As System.Windows.Forms.PictureBox
	Friend WithEvents pbxXr3 As System.Windows.Forms.PictureBox
	Friend WithEvents lblAlmasCompactas As System.Windows.Forms.Label
	Friend WithEvents lblPatinesNoCompactos As System.Windows.Forms.Label
	Friend WithEvents lblPatinesCompctos As System.Windows.Forms.Label
	Friend WithEvents lblLetreroAnchoEspesor As System.Windows.Forms.Label
	Friend WithEvents txtLa2 As System.Windows.Forms.TextBox
	Friend WithEvents txtLa1 As System.Windows.Forms.TextBox
	Friend WithEvents txtLp3 As System.Windows.Forms.TextBox
	Friend WithEvents txtLp2 As System.Windows.Forms.TextBox
	Friend WithEvents pbxLa3 As System.Windows.Forms.PictureBox
	Friend WithEvents pbxLa2 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Friend WithEvents pbxLp3 As System.Windows.Forms.PictureBox
	Friend WithEvents pbxLp2 As System.Windows.Forms.PictureBox
	Friend WithEvents pbxLp1 As System.Windows.Forms.PictureBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents txtLp1 As System.Windows.Forms.TextBox
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents txtLa3 As System.Windows.Forms.TextBox
	Friend WithEvents lblLetreroCb As System.Windows.Forms.Label
	Friend WithEvents lblLetreroLb As System.Windows.Forms.Label
	Friend WithEvents lblLmayorLr As System.Windows.Forms.Label
	Friend WithEvents lblResistencia As System.Windows.Forms.Label
	Friend WithEvents lblcmMrInt As System.Windows.Forms.Label
	Friend WithEvents txtMrInt As System.Windows.Forms.TextBox
	Friend WithEvents lblLetreroMcy As System.Windows.Forms.Label
	Friend WithEvents lblcmMcyInt As System.Windows.Forms.Label
	Friend WithEvents txtMcyInt As System.Windows.Forms.TextBox
	Friend WithEvents lblcmMcy As System.Windows.Forms.Label
	Friend WithEvents txtMcy As System.Windows.Forms.TextBox
	Friend WithEvents pbxMcy As System.Windows.Forms.PictureBox
	Friend WithEvents pbxMcyZy As System.Windows.Forms.PictureBox
	Friend WithEvents pbxMcySy As System.Windows.Forms.PictureBox
#End Region
End Class

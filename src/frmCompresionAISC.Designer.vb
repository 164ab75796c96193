<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCompresionAISC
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

    Friend WithEvents pbxLrp As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLra As System.Windows.Forms.PictureBox
    Friend WithEvents txtLpp As System.Windows.Forms.TextBox
    Friend WithEvents txtLra As System.Windows.Forms.TextBox
    Friend WithEvents lblRelacionesSeccion As System.Windows.Forms.Label
    Friend WithEvents txtbtp As System.Windows.Forms.TextBox
    Friend WithEvents pbxbtp As System.Windows.Forms.PictureBox
    Friend WithEvents pbxhta As System.Windows.Forms.PictureBox
    Friend WithEvents txthta As System.Windows.Forms.TextBox
    Friend WithEvents lblPandeoLocalPatines As System.Windows.Forms.Label
    Friend WithEvents lblPandeoAlma As System.Windows.Forms.Label
    Friend WithEvents lblcmh As System.Windows.Forms.Label
    Friend WithEvents txth As System.Windows.Forms.TextBox
    Friend WithEvents lblhalma As System.Windows.Forms.Label
    Friend WithEvents lblKly As System.Windows.Forms.Label
    Friend WithEvents lblKLx As System.Windows.Forms.Label
    Friend WithEvents txtKly As System.Windows.Forms.TextBox
    Friend WithEvents txtKlx As System.Windows.Forms.TextBox
    Friend WithEvents txtLy As System.Windows.Forms.TextBox
    Friend WithEvents lblcmLy As System.Windows.Forms.Label
    Friend WithEvents lblLy As System.Windows.Forms.Label
    Friend WithEvents txtLx As System.Windows.Forms.TextBox
    Friend WithEvents lblcmLx As System.Windows.Forms.Label
    Friend WithEvents lblLx As System.Windows.Forms.Label
    Friend WithEvents lblcmFexyInt As System.Windows.Forms.Label
    Friend WithEvents txtFexyInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFexy As System.Windows.Forms.Label
    Friend WithEvents txtFexy As System.Windows.Forms.TextBox
    Friend WithEvents pbxFey As System.Windows.Forms.PictureBox
    Friend WithEvents lblEsfuerzoTorsion As System.Windows.Forms.Label
    Friend WithEvents lblLetreroInicial As System.Windows.Forms.Label
    Friend WithEvents lblLetreroPandeoFlexion As System.Windows.Forms.Label
    Friend WithEvents lblEsfuerzoFlexion As System.Windows.Forms.Label
    Friend WithEvents lblcmFezInt As System.Windows.Forms.Label
    Friend WithEvents txtFezInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFez As System.Windows.Forms.Label
    Friend WithEvents txtFez As System.Windows.Forms.TextBox
    Friend WithEvents pbxFez As System.Windows.Forms.PictureBox
    Friend WithEvents lblPandeo As System.Windows.Forms.Label
    Friend WithEvents lblcmFeInt As System.Windows.Forms.Label
    Friend WithEvents txtFeInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFe As System.Windows.Forms.Label
    Friend WithEvents txtFe As System.Windows.Forms.TextBox
    Friend WithEvents lblFe As System.Windows.Forms.Label
    Friend WithEvents lblPandeoLocal As System.Windows.Forms.Label
    Friend WithEvents lblcmhe As System.Windows.Forms.Label
    Friend WithEvents txthe As System.Windows.Forms.TextBox
    Friend WithEvents lblcmAe As System.Windows.Forms.Label
    Friend WithEvents txtAe As System.Windows.Forms.TextBox
    Friend WithEvents pbxAe As System.Windows.Forms.PictureBox
    Friend WithEvents btnAdelante As System.Windows.Forms.Button
    Friend WithEvents lblcmPnInt As System.Windows.Forms.Label
    Friend WithEvents txtPnInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmPn As System.Windows.Forms.Label
    Friend WithEvents txtPn As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFcr658Int As System.Windows.Forms.Label
    Friend WithEvents txtFcr658Int As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFcr658 As System.Windows.Forms.Label
    Friend WithEvents txtFcr658 As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFcr87Int As System.Windows.Forms.Label
    Friend WithEvents txtFcr87Int As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFcr87 As System.Windows.Forms.Label
    Friend WithEvents txtFcr87 As System.Windows.Forms.TextBox
    Friend WithEvents txtLimite As System.Windows.Forms.TextBox
    Friend WithEvents pbxlimite As System.Windows.Forms.PictureBox
    Friend WithEvents pbxFcr87 As System.Windows.Forms.PictureBox
    Friend WithEvents pbxPn As System.Windows.Forms.PictureBox
    Friend WithEvents pbxFcr658 As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetreroFcrMenor As System.Windows.Forms.Label
    Friend WithEvents lblLetreroFcrMayor As System.Windows.Forms.Label
    Friend WithEvents lblRnCompresion As System.Windows.Forms.Label
    Friend WithEvents lblcmRcInt As System.Windows.Forms.Label
    Friend WithEvents txtRcInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmRc As System.Windows.Forms.Label
    Friend WithEvents txtRc As System.Windows.Forms.TextBox
    Friend WithEvents lblResistenciaMaxima As System.Windows.Forms.Label
    Friend WithEvents pbxFexy As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLimiteQMayor As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLimiteQmenor As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLimiteMenor As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLimiteMayor As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLimiteQz As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLimiteZz As System.Windows.Forms.PictureBox
    Friend WithEvents pbxQs2 As System.Windows.Forms.PictureBox
    Friend WithEvents txtbe As System.Windows.Forms.TextBox
    Friend WithEvents pbxQs1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtFelp As System.Windows.Forms.TextBox
    Friend WithEvents pbxLamdapLamdarp As System.Windows.Forms.PictureBox
    Friend WithEvents pbxFelp As System.Windows.Forms.PictureBox
    Friend WithEvents pbxb2tmayor As System.Windows.Forms.PictureBox
    Friend WithEvents pbxb2tmenor As System.Windows.Forms.PictureBox
    Friend WithEvents pbxbe As System.Windows.Forms.PictureBox
    Friend WithEvents lblEsfuerzoPandeo As System.Windows.Forms.Label
    Friend WithEvents pbxFex As System.Windows.Forms.PictureBox
    Friend WithEvents pbxFcrQ As System.Windows.Forms.PictureBox
    Friend WithEvents pbxFcrsinQ As System.Windows.Forms.PictureBox
    Friend WithEvents pbxRc As System.Windows.Forms.PictureBox
    Friend WithEvents txtLamdaaLamdara As System.Windows.Forms.TextBox
    Friend WithEvents pbxLamdaaLamdara As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetreroFcr As System.Windows.Forms.Label
    Friend WithEvents lblLimitePatin As System.Windows.Forms.Label
    Friend WithEvents lblLimiteAlma As System.Windows.Forms.Label
    Friend WithEvents txtLamdapLamdarp As System.Windows.Forms.TextBox
    Friend WithEvents pbxLamdaPmenor As System.Windows.Forms.PictureBox
    Friend WithEvents pbxLamdaPMayor As System.Windows.Forms.PictureBox
    Friend WithEvents lblc1patin As System.Windows.Forms.Label
    Friend WithEvents lblc2Patin As System.Windows.Forms.Label
    Friend WithEvents lblConstantesCpatines As System.Windows.Forms.Label
    Friend WithEvents lblConstantesCAlma As System.Windows.Forms.Label
    Friend WithEvents lblc2Alma As System.Windows.Forms.Label
    Friend WithEvents lblc1Alma As System.Windows.Forms.Label
    Friend WithEvents pbxFela As System.Windows.Forms.PictureBox
    Friend WithEvents txtFela As System.Windows.Forms.TextBox
    Friend WithEvents txtFelpInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmFelpInt As System.Windows.Forms.Label
    Friend WithEvents lblcmFelp As System.Windows.Forms.Label
    Friend WithEvents lblcmFelaInt As System.Windows.Forms.Label
    Friend WithEvents lblcmFela As System.Windows.Forms.Label
    Friend WithEvents txtFelaInt As System.Windows.Forms.TextBox
    Friend WithEvents lblcmbe As System.Windows.Forms.Label
    Friend WithEvents pbxhe As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmb As System.Windows.Forms.Label
    Friend WithEvents txtb As System.Windows.Forms.TextBox
    Friend WithEvents lblbpatin As System.Windows.Forms.Label
    Friend WithEvents pbxAeAlma As System.Windows.Forms.PictureBox
    Friend WithEvents pbxAePatinAlma As System.Windows.Forms.PictureBox
    Friend WithEvents pbxPnAg As System.Windows.Forms.PictureBox
    Friend WithEvents pbxPnAe As System.Windows.Forms.PictureBox
    Friend WithEvents lblLetreroCalculoLocalPatin As System.Windows.Forms.Label
    Friend WithEvents lblCalculobe As System.Windows.Forms.Label
    Friend WithEvents lblCalculohe As System.Windows.Forms.Label
    Friend WithEvents lblLetreroCalculoLocalAlma As System.Windows.Forms.Label
    Friend WithEvents lblCalculoAeAlma As System.Windows.Forms.Label
    Friend WithEvents lblRevisionPatin As System.Windows.Forms.Label
    Friend WithEvents lblRevisionAlma As System.Windows.Forms.Label
    Friend WithEvents pbxAePatin As System.Windows.Forms.PictureBox
    Friend WithEvents lblcmAg As System.Windows.Forms.Label
    Friend WithEvents txtAg As System.Windows.Forms.TextBox
    Friend WithEvents lblAg As System.Windows.Forms.Label
    Friend WithEvents grbMedidas As System.Windows.Forms.GroupBox
    Friend WithEvents lblh2 As System.Windows.Forms.Label
    Friend WithEvents lblh As System.Windows.Forms.Label
    Friend WithEvents lblh1 As System.Windows.Forms.Label
    Friend WithEvents lbltp2 As System.Windows.Forms.Label
    Friend WithEvents lblta2 As System.Windows.Forms.Label
    Friend WithEvents lblb1 As System.Windows.Forms.Label
    Friend WithEvents lblb As System.Windows.Forms.Label
    Friend WithEvents lblb2 As System.Windows.Forms.Label
    Friend WithEvents lblta As System.Windows.Forms.Label
    Friend WithEvents lbld2 As System.Windows.Forms.Label
    Friend WithEvents lblta1 As System.Windows.Forms.Label
    Friend WithEvents lbltp1 As System.Windows.Forms.Label
    Friend WithEvents lbld As System.Windows.Forms.Label
    Friend WithEvents lbltp As System.Windows.Forms.Label
    Friend WithEvents lbld1 As System.Windows.Forms.Label
    Friend WithEvents pbxLamdaaLamenor As System.Windows.Forms.PictureBox
    Friend WithEvents pbxpbxLamdaaLamayor As System.Windows.Forms.PictureBox
End Class

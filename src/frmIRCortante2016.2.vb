' On load, reveals the ha and Fy inputs, fills ha from Perfil.LamA, picks the steel label and Fy
' texts from Fy, then shows btnAdelante and sets Paso to 1.
Option Strict Off
Partial Public Class frmIRCortante2016
    Inherits System.Windows.Forms.Form

    Private Sub frmIRCortante2016_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblha.Visible = True
        txtha.Visible = True
        ' Rendered with two decimals and a thousands separator, e.g. 1234.5 becomes "1,234.50".
        txtha.Text = Format(Perfil.LamA, "##,##0.00")
        lblFy.Visible = True
        txtFy.Visible = True
        txtFyInt.Visible = True
        lblcmFy.Visible = True
        lblcmFyInt.Visible = True
        ' Only an exact 3515 picks the first branch; any other Fy shows the A36 texts.
        If Fy = 3515# Then
            lblAcero.Text = "Acero A572 Gr 50 o A992"
            txtFy.Text = "3,515"
            txtFyInt.Text = "345"
        Else
            lblAcero.Text = "Acero A36"
            txtFy.Text = "2,530"
            txtFyInt.Text = "250"
        End If

        btnAdelante.Visible = True
        ' Paso is 1 after every load, whatever it held before.
        Paso = 1
    End Sub
End Class

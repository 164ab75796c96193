' On load, shows the height and yield-stress fields and fills them from the shared profile and Fy
' values.
Partial Public Class frmIRCortanteNTC
    Inherits System.Windows.Forms.Form

    '================================================================
    ' Condiciones iniciales del formulario.
    '----------------------------------------------------------------
    Private Sub frmIRCortanteNTC_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblha.Visible = True
        txtha.Visible = True
        ' The pattern keeps two decimals with thousands grouping, so 1234.5 shows as "1,234.50".
        txtha.Text = Format(Perfil.LamA, "##,##0.00")
        lblFy.Visible = True
        txtFy.Visible = True
        txtFyInt.Visible = True
        lblcmFy.Visible = True
        lblcmFyInt.Visible = True
        ' Only an Fy of exactly 2530 gives the A36 texts; any other value, zero included, gets the
        ' A572/A992 texts.
        If Fy = 2530 Then
            lblAcero.Text = "Acero A36"
            txtFy.Text = "2,530"
            txtFyInt.Text = "250"
        Else
            lblAcero.Text = "Acero A572 Gr 50 o A992"
            txtFy.Text = "3,515"
            txtFyInt.Text = "345"
        End If
        btnAdelante.Visible = True
        ' Resets the step counter to 1 on each load.
        Paso = 1
    End Sub
End Class

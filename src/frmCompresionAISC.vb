' Fills the form's text boxes and labels with the lengths, KL values and section dimensions when
' it loads, then sets Paso to 1.
Partial Public Class frmCompresionAISC
    Inherits System.Windows.Forms.Form

    Private Sub frmCompresionAISC_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The pattern "##,##0.00" adds group separators and two decimals, so 1234.5 shows as
        ' 1,234.50.
        txtLx.Text = Format(Lxx, "##,##0.00")
        txtLy.Text = Format(Lyy, "##,##0.00")
        txtKlx.Text = Format(KLrxx, "##,##0.00")
        txtKly.Text = Format(KLryy, "##,##0.00")
        ' Section dimensions go to labels, so the user sees them but cannot edit them.
        lblb.Text = Format(Perfil.b, "##,##0.00")
        lbltp.Text = Format(Perfil.tp, "##,##0.00")
        lblh.Text = Format(Perfil.h, "##,##0.00")
        lblta.Text = Format(Perfil.ta, "##,##0.00")
        lbld.Text = Format(Perfil.d, "##,##0.00")
        Paso = 1

    End Sub

End Class

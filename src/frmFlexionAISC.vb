' Loads the section properties from Perfil into labels, fills four text boxes from LamdaP2,
' LamdaP3, LamdaA2 and LamdaA3, sets Paso to 1 and shows the forward button.
Partial Public Class frmFlexionAISC
    Inherits System.Windows.Forms.Form

    Private Sub frmFlexionAISC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Paso = 1

        With Perfil
            lblNombre.Text = .Nombre
            ' "##,##0.00" groups thousands and keeps two decimals, so 1234.5 shows as 1,234.50.
            lblb.Text = Format(.b, "##,##0.00")
            lbltp.Text = Format(.tp, "##,##0.00")
            lbld.Text = Format(.d, "##,##0.00")
            lblta.Text = Format(.ta, "##,##0.00")
            ' These formats drop decimals and round, so 1234.6 shows as 1,235.
            lblZx.Text = Format(.Zx, "##,##0")
            lblSx.Text = Format(.Sx, "##,##0")
            lblIy.Text = Format(.Iy, "##,##0")
            lblry.Text = Format(.ry, "##,##0.00")
            lblCa.Text = Format(.Ca, "##,##0")
            lblJ.Text = Format(.J, "##,##0")
            lblb2t.Text = Format(.LamP, "##,##0.00")
            lblht.Text = Format(.LamA, "##,##0.00")

            txtLpp.Text = Format(LamdaP2, "##,##0.00")
            txtLrp.Text = Format(LamdaP3, "##,##0.00")
            txtLpa.Text = Format(LamdaA2, "##,##0.00")
            txtLra.Text = Format(LamdaA3, "##,##0.00")
        End With
        btnAdelante.Visible = True
    End Sub
End Class

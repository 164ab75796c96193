' Fills the form's labels with Perfil's values and its text boxes with the six shared Lamda values
' when it loads, then shows the forward button.
Option Strict On
Option Explicit On

Partial Public Class frmFlexionNTC
    Inherits System.Windows.Forms.Form

    Private Sub frmFlexionNTC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Paso is set back to 1 on every load, before any field is filled.
        Paso = 1

        With Perfil
            lblNombre.Text = .Nombre
            lblb.Text = Format(.b, "##,##0.00")
            lbltp.Text = Format(.tp, "##,##0.00")
            lbld.Text = Format(.d, "##,##0.00")
            lblta.Text = Format(.ta, "##,##0.00")
            ' This integer format rounds away decimals, so 1234.6 shows as "1,235".
            lblZx.Text = Format(.Zx, "##,##0")
            lblSx.Text = Format(.Sx, "##,##0")
            lblIy.Text = Format(.Iy, "##,##0")
            lblry.Text = Format(.ry, "##,##0.00")
            lblCa.Text = Format(.Ca, "##,##0")
            lblJ.Text = Format(.J, "##,##0")
            lblb2t.Text = Format(.LamP, "##,##0.00")
            lblht.Text = Format(.LamA, "##,##0.00")

            ' These six values come from shared variables, not from Perfil, and keep two decimals.
            txtLp1.Text = Format(LamdaP1, "##,##0.00")
            txtLp2.Text = Format(LamdaP2, "##,##0.00")
            txtLp3.Text = Format(LamdaP3, "##,##0.00")
            txtLa1.Text = Format(LamdaA1, "##,##0.00")
            txtLa2.Text = Format(LamdaA2, "##,##0.00")
            txtLa3.Text = Format(LamdaA3, "##,##0.00")
        End With

        ' The forward button is made visible only after every field has been filled.
        btnAdelante.Visible = True
    End Sub

End Class

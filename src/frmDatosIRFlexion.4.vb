' Drives a step-by-step data-entry form. Pressing RCDF or AISC records the specification in
' Especificacion and reveals the Lb entry and the slenderness images. Pressing the Lb button
' stores a validated length in Lbb and only then reveals the Cb controls, so the controls appear
' in that order. Six KeyPress handlers apply the same filter, through the shared KeyAscii
' variable, so typing is limited to digits, point, comma and backspace. Four moment buttons each
' take a value typed in Ton-m, multiply it by 9.806 and show the result rounded to a whole number
' in a matching box.
Option Strict Off
Option Explicit On
Imports System.Math
Partial Public Class frmDatosIRFlexion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' IsNumeric guards the assignment to Lbb. On failure the Cb controls stay hidden and focus
    ''' returns to txtLb so the user can try again.
    ''' </summary>
    Private Sub btnLb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLb.Click
        If Not IsNumeric(txtLb.Text) Then
            MsgBox("Anota el valor de Lb en cm y vuelve a apretar el botón Lb")
            txtLb.Focus()
        Else
            ' With Option Strict Off the text goes into Lbb through an implicit conversion.
            Lbb = txtLb.Text
            lblCb.Visible = True
            lblLetreroCb.Visible = True
            txtCb.Visible = True
            btnGuardaCb.Visible = True
            btnCalculaCb.Visible = True
            txtCb.Focus()
        End If
    End Sub

    Private Sub txtCb_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCb.KeyPress
        KeyAscii = Asc(e.KeyChar)
        ' Codes 46 to 57 cover the point, the slash and the digits, and the slash (47) is then
        ' excluded. Comma (44) and backspace (8) are let through by the branches below. For
        ' example, '7' (55) passes untouched, while 'x' (120) shows the message.
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then
                Exit Sub
            ElseIf KeyAscii = 8 Then
                Exit Sub
            Else
                MsgBox("Anota un número")
                ' A rejected key empties the whole box, not just that character, and setting
                ' Handled stops the key from being inserted.
                txtCb.Text = Nothing
                e.Handled = True
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' txtLb, txtMmax, txtMa, txtMb and txtMc repeat the txtCb filter exactly, so a change to the
    ''' allowed characters has to be made in all six handlers.
    ''' </summary>
    Private Sub txtLb_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLb.KeyPress
        KeyAscii = Asc(e.KeyChar)
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then
                Exit Sub
            ElseIf KeyAscii = 8 Then
                Exit Sub
            Else
                MsgBox("Anota un número")
                txtLb.Text = Nothing
                e.Handled = True
                Exit Sub
            End If
        End If
    End Sub

    Private Sub txtMmax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMmax.KeyPress
        KeyAscii = Asc(e.KeyChar)
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then
                Exit Sub
            ElseIf KeyAscii = 8 Then
                Exit Sub
            Else
                MsgBox("Anota un número")
                txtMmax.Text = Nothing
                e.Handled = True
                Exit Sub
            End If
        End If
    End Sub

    Private Sub txtMa_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMa.KeyPress
        KeyAscii = Asc(e.KeyChar)
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then
                Exit Sub
            ElseIf KeyAscii = 8 Then
                Exit Sub
            Else
                MsgBox("Anota un número")
                txtMa.Text = Nothing
                e.Handled = True
                Exit Sub
            End If
        End If
    End Sub

    Private Sub txtMb_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMb.KeyPress
        KeyAscii = Asc(e.KeyChar)
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then
                Exit Sub
            ElseIf KeyAscii = 8 Then
                Exit Sub
            Else
                MsgBox("Anota un número")
                txtMb.Text = Nothing
                e.Handled = True
                Exit Sub
            End If
        End If
    End Sub

    Private Sub txtMc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMc.KeyPress
        KeyAscii = Asc(e.KeyChar)
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then
                Exit Sub
            ElseIf KeyAscii = 8 Then
                Exit Sub
            Else
                MsgBox("Anota un número")
                txtMc.Text = Nothing
                e.Handled = True
                Exit Sub
            End If
        End If
    End Sub

    Private Sub btnMmax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMmax.Click
        ' The keystroke filter still accepts text such as "1..2" or ",,", so IsNumeric is checked
        ' again before CDbl converts the value.
        If Not IsNumeric(txtMmax.Text) Then
            MsgBox("Anota primero el valor de Mmax en Ton-m")
            Exit Sub
        Else
            ' For example, 10 Ton-m gives 98.06, shown as "98", and 1000 gives 9806, shown as
            ' "9,806", because the format groups thousands and drops decimals.
            txtMmaxInt.Text = Format(CDbl(txtMmax.Text) * 9.806, "##,##0")
        End If
    End Sub

    Private Sub btnMB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMB.Click
        If Not IsNumeric(txtMb.Text) Then
            MsgBox("Anota primero el valor de MB en Ton-m")
        Else
            txtMbInt.Text = Format(CDbl(txtMb.Text) * 9.806, "##,##0")
        End If
    End Sub


    Private Sub btnMA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMA.Click
        If Not IsNumeric(txtMa.Text) Then
            MsgBox("Anota primero el valor de MA en Ton-m")
        Else
            txtMaInt.Text = Format(CDbl(txtMa.Text) * 9.806, "##,##0")
        End If
    End Sub

    ''' <summary>
    ''' MA, MB and MC use the same factor and format as Mmax, so changing the conversion means
    ''' editing all four handlers.
    ''' </summary>
    Private Sub btnMC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMC.Click
        If Not IsNumeric(txtMc.Text) Then
            MsgBox("Anota primero el valor de MC en Ton-m")
        Else
            txtMcInt.Text = Format(CDbl(txtMc.Text) * 9.806, "##,##0")
        End If
    End Sub

    Private Sub btnRCDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRCDF.Click
        Especificacion = "RCDF"
        ' The red back color marks the active specification, and the other button is reset to dark
        ' gray so that only one looks selected.
        btnRCDF.BackColor = Color.Red
        btnAISC.BackColor = Color.DarkGray
        lblAnotaDatos.Visible = True
        btnLb.Visible = True
        lblLb.Visible = True
        txtLb.Visible = True
        lblcmLb.Visible = True
        pbxLp1.Visible = True
        txtLp1.Visible = True
        ' Only RCDF shows the Lp1 image and box, filled from LamdaP1 with two decimals. The four
        ' shared picture boxes take their images from pbxLp2, pbxLp3, pbxLa2 and pbxLa3.
        txtLp1.Text = Format(LamdaP1, "##,##0.00")
        pbxLampp.Visible = True
        txtLpp.Visible = True
        pbxLamrp.Visible = True
        txtLrp.Visible = True
        pbxLampa.Visible = True
        txtLpa.Visible = True
        pbxLamra.Visible = True
        txtLra.Visible = True
        pbxLampp.Image = pbxLp2.Image
        pbxLamrp.Image = pbxLp3.Image
        pbxLampa.Image = pbxLa2.Image
        pbxLamra.Image = pbxLa3.Image
        txtLb.Focus()
    End Sub

    Private Sub btnAISC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAISC.Click
        Especificacion = "AISC"
        btnAISC.BackColor = Color.Red
        btnRCDF.BackColor = Color.DarkGray
        lblAnotaDatos.Visible = True
        btnLb.Visible = True
        lblLb.Visible = True
        txtLb.Visible = True
        lblcmLb.Visible = True
        ' AISC hides the Lp1 pair and loads the same four picture boxes from pbxLpp, pbxLrp,
        ' pbxLpa and pbxLra. Switching between the two buttons therefore swaps images in place
        ' rather than adding controls.
        pbxLp1.Visible = False
        txtLp1.Visible = False
        pbxLampp.Visible = True
        txtLpp.Visible = True
        pbxLamrp.Visible = True
        txtLrp.Visible = True
        pbxLampa.Visible = True
        txtLpa.Visible = True
        pbxLamra.Visible = True
        txtLra.Visible = True
        pbxLampp.Image = pbxLpp.Image
        pbxLamrp.Image = pbxLrp.Image
        pbxLampa.Image = pbxLpa.Image
        pbxLamra.Image = pbxLra.Image
        txtLb.Focus()
    End Sub
End Class

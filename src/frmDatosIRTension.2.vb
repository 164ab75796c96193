Partial Public Class frmDatosIRTension
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filters each key typed into txtna. It accepts '.' (46), digits '0'–'9' (48–57), ',' (44) and
    ''' Backspace (8), and rejects everything else.
    ''' </summary>
    Private Sub txtna_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtna.KeyPress
        KeyAscii = Asc(e.KeyChar)
        ' Out-of-range codes and '/' (47) fall in this branch. For example, 'a' (97) is above 57
        ' and is not 44 or 8, so it is rejected. ',' passes through the empty first branch, and
        ' Backspace passes through the second.
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then
                ' No efectua nada.
            ElseIf KeyAscii = 8 Then
            Else
                MsgBox("Anota un número")
                ' A rejected key erases everything typed so far in the box, not just the bad
                ' character.
                txtna.Text = ""
                ' Marking the event handled stops the rejected character from being inserted after
                ' the box is cleared.
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same key rule as txtna, but a bad key clears only txtL.
    ''' </summary>
    Private Sub txtL_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtL.KeyPress
        KeyAscii = Asc(e.KeyChar)
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then
                ' No efectua nada.
            ElseIf KeyAscii = 8 Then
            Else
                MsgBox("Anota un número")
                txtL.Text = ""
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same key rule, applied to txtg1.
    ''' </summary>
    Private Sub txtg1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtg1.KeyPress
        KeyAscii = Asc(e.KeyChar)
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then
                ' No efectua nada.
            ElseIf KeyAscii = 8 Then
            Else
                MsgBox("Anota un número")
                txtg1.Text = ""
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same key rule, applied to txtnh.
    ''' </summary>
    Private Sub txtnh_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtnh.KeyPress
        KeyAscii = Asc(e.KeyChar)
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then
                ' No efectua nada.
            ElseIf KeyAscii = 8 Then
            Else
                MsgBox("Anota un número")
                txtnh.Text = ""
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same key rule, applied to txtDt, the first field to get focus after a specification
    ''' is chosen.
    ''' </summary>
    Private Sub txtDt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDt.KeyPress
        KeyAscii = Asc(e.KeyChar)
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then
                ' No efectua nada.
            ElseIf KeyAscii = 8 Then
            Else
                MsgBox("Anota un número")
                txtDt.Text = ""
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub btnRCDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRCDF.Click
        Especificacion = "RCDF"
        btnRCDF.BackColor = Color.Red
        btnAISC.BackColor = Color.DarkGray
        ' The intro label and the Dt row appear for every Donde value. If Donde matches none of
        ' the cases, they are the only rows shown.
        lblLetreroInicial.Visible = True
        lblDiametro.Visible = True
        lblDt.Visible = True
        txtDt.Visible = True
        lblcmDt.Visible = True
        Select Case Donde
            Case "Alma"
                ' A bolted web gets all five inputs. Any other Conector gets the welded-plate
                ' layout, which reuses the Dt, g1 and L controls with plate captions and leaves
                ' the na and nh rows hidden.
                If Conector = "Tornillo" Then
                    lblDiametro.Text = "Diámetro Tornillo"
                    lblDt.Text = "Dt ="
                    lblGramil.Text = "Gramil"
                    lblg1.Text = "g1 ="
                    lblGramil.Visible = True
                    lblg1.Visible = True
                    txtg1.Visible = True
                    lblcmg1.Visible = True
                    lblNumVerticalAlma.Visible = True
                    lblna.Visible = True
                    txtna.Visible = True
                    lblcmna.Visible = True
                    lblNumLineas.Visible = True
                    lblnh.Visible = True
                    txtnh.Visible = True
                    lblcmnh.Visible = True
                    lblLongitud.Visible = True
                    lblL.Visible = True
                    txtL.Visible = True
                    lblcmL.Visible = True
                    lblLongitud.Text = "Longitud entre tornillos extremos"
                Else
                    lblDiametro.Text = "Espesor Placa"
                    lblDt.Text = "e ="
                    lblGramil.Text = "Ancho Placa"
                    lblg1.Text = "W ="
                    lblGramil.Visible = True
                    lblg1.Visible = True
                    txtg1.Visible = True
                    lblcmg1.Visible = True
                    lblLongitud.Visible = True
                    lblL.Visible = True
                    txtL.Visible = True
                    lblcmL.Visible = True
                    lblLongitud.Text = "Longitud de soldadura"
                End If
            ' In this handler the Patin case shows the nh and L rows but does not set the Dt or g1
            ' caption texts. Those labels keep whatever text they already had.
            Case "Patin"
                lblNumLineas.Visible = True
                lblnh.Visible = True
                txtnh.Visible = True
                lblcmnh.Visible = True
                lblLongitud.Visible = True
                lblL.Visible = True
                txtL.Visible = True
                lblcmL.Visible = True
                lblLongitud.Text = "Longitud entre tornillos extremos"
            Case "Todo"
                lblNumVerticalAlma.Visible = True
                lblna.Visible = True
                txtna.Visible = True
                lblcmna.Visible = True
        End Select
        ' The save button appears only after a specification has been chosen. Focus moves to txtDt
        ' so typing starts in the always-visible row.
        btnGuardaDatos.Visible = True
        txtDt.Focus()
    End Sub

    Private Sub btnAISC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAISC.Click
        Especificacion = "AISC"
        btnAISC.BackColor = Color.Red
        btnRCDF.BackColor = Color.DarkGray
        lblLetreroInicial.Visible = True
        lblDiametro.Visible = True
        lblDt.Visible = True
        txtDt.Visible = True
        lblcmDt.Visible = True
        Select Case Donde
            Case "Alma"
                If Conector = "Tornillo" Then
                    lblDiametro.Text = "Diámetro Tornillo"
                    lblDt.Text = "Dt ="
                    lblGramil.Text = "Gramil"
                    lblg1.Text = "g1 ="
                    lblGramil.Visible = True
                    lblg1.Visible = True
                    txtg1.Visible = True
                    lblcmg1.Visible = True
                    lblNumVerticalAlma.Visible = True
                    lblna.Visible = True
                    txtna.Visible = True
                    lblcmna.Visible = True
                    lblNumLineas.Visible = True
                    lblnh.Visible = True
                    txtnh.Visible = True
                    lblcmnh.Visible = True
                    lblLongitud.Visible = True
                    lblL.Visible = True
                    txtL.Visible = True
                    lblcmL.Visible = True
                    lblLongitud.Text = "Longitud entre tornillos extremos"
                Else
                    lblDiametro.Text = "Espesor Placa"
                    lblDt.Text = "e ="
                    lblGramil.Text = "Ancho Placa"
                    lblg1.Text = "W ="
                    lblGramil.Visible = True
                    lblg1.Visible = True
                    txtg1.Visible = True
                    lblcmg1.Visible = True
                    lblLongitud.Visible = True
                    lblL.Visible = True
                    txtL.Visible = True
                    lblcmL.Visible = True
                    lblLongitud.Text = "Longitud de soldadura"
                End If
            Case "Patin"
                ' Setting these captions here undoes plate captions that an earlier welded "Alma"
                ' layout may have left on these labels.
                lblDiametro.Text = "Diámetro Tornillo"
                lblDt.Text = "Dt ="
                lblGramil.Text = "Gramil"
                lblg1.Text = "g1 ="
                lblNumLineas.Visible = True
                lblnh.Visible = True
                txtnh.Visible = True
                lblcmnh.Visible = True
                lblLongitud.Visible = True
                lblL.Visible = True
                txtL.Visible = True
                lblcmL.Visible = True
                lblLongitud.Text = "Longitud entre tornillos extremos"
            Case "Todo"
                ' Resets the captions as in the Patin case, then shows only the na row in addition
                ' to the common Dt row.
                lblDiametro.Text = "Diámetro Tornillo"
                lblDt.Text = "Dt ="
                lblGramil.Text = "Gramil"
                lblg1.Text = "g1 ="
                lblNumVerticalAlma.Visible = True
                lblna.Visible = True
                txtna.Visible = True
                lblcmna.Visible = True
        End Select
        ' As in the RCDF handler, this reveals saving and focuses txtDt. A second click on either
        ' button leaves every row revealed by earlier clicks still visible.
        btnGuardaDatos.Visible = True
        txtDt.Focus()
    End Sub

End Class

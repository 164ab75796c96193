' Lets the user pick a steel design specification, choose an IR section from a grid and compute
' its compressive resistance. The AISC and RCDF buttons set Especificacion and relabel the length
' inputs. A grid row click builds Perfil from that row, fixes the steel at A-992, computes the
' slenderness ratios from Lxx, Lyy and Lzz, and classifies flange and web. Only then is
' btnCalculaResistencia shown; it reads Especificacion and Perfil to run the AISC or NTC
' calculation and open the matching result form. Data moves between handlers only through shared
' variables such as Especificacion, Perfil, Fy, Lxx and KLrxx, so a specification and a row must
' be chosen before calculating.
Imports System.Data.OleDb
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Partial Public Class frmDatosSeccion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Branches on the text stored by btnAISC_Click or btnRCDF_Click; any other value, such as when
    ''' no specification was chosen, matches no case and nothing happens.
    ''' </summary>
    Private Sub btnCalculaResistencia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculaResistencia.Click
        'Calculo de resistencia para compresión
        Dim Esp As String = Especificacion
        Select Case Esp
            'Especificación AISC
            Case Is = "AISC"
                ' Starts a fresh AISC calculator and zeroes every result variable, so numbers from
                ' an earlier run cannot appear in this one.
                Compresion = New CompresionAISC_IR
                Tipo = 0
                Fexyy = 0.0
                Feyy = 0.0
                Fezz = 0.0
                Fee = 0.0
                Fcrxyz = 0.0
                Pnn = 0.0
                Rcc = 0.0
                FcrQQ = 0.0
                dee = 0.0
                Aee = 0
                Qss = 0.0
                Qaa = 0.0
                QQ = 0.0
                Compresion.Compresion(Lxx, Lyy, Lzz, Fy, Perfil, Fexyy, Fezz, Fee, Fcrxyz, Pnn, Rcc, TipoCompresion, bee, hee, Aee, Felpp, Felaa, c11, c22, lamplamrpp, lamalamraa)
                ' A new result form is created and shown on each click, after the calculation has
                ' filled the shared results it displays.
                FormaIRCompresionAISC = New frmCompresionAISC
                FormaIRCompresionAISC.Show()
                'Especificación RCDF
            Case Is = "RCDF"
                CompresionNTC = New NTC_Compresion
                ' The first three arguments are the literal value 1. The ratios KLrxx, KLryy and
                ' KLrzz passed here are the ones computed at the last row click.
                CompresionNTC.Compresion(1, 1, 1, Lxx, Lyy, Lzz, KLrxx, KLryy, KLrzz, Fy, Perfil, Feee, KLL, Fexx, Xxx, Feyy, Xyy, Fezz, Xzz, Fnn, Fett, Xminn, Aefe, RcDF, Tipo, kcc, LamdaaPatin, LamdaaAlma, rooPatin, rooAlma, bee, hee)
                FormaIRCompresionNTC = New frmCompresionNTC
                FormaIRCompresionNTC.Show()
        End Select
    End Sub
    Private Sub gridTabla_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridTabla.CellClick
        ' CurrentCellAddress.Y is the row index of the clicked cell, so the section comes from the
        ' whole row and not from the clicked column.
        Dim Fil As Integer = gridTabla.CurrentCellAddress.Y
        Dim Col As Integer = gridTabla.CurrentCellAddress.X
        Perfil = New Seccion
        Perfil.Forma = "IR"
        ' Each row click resets the steel to A-992 (Fy 3515, Fu 4570 kg/cm2), matching the labels
        ' below, and overwrites any earlier values.
        Fy = 3515.0
        Fu = 4570
        Perfil.Fu = 4570.0
        Perfil.Fy = 3515.0

        FormaSeccion.Show()

        lblAcero.Text = "Acero A-992"
        lblFy.Text = "Fy = 3,515 kg/cm2   (345 MPa)"
        lblFu.Text = "Fu = 4,570 kg/cm2   (450 MPa)"

        With Perfil
            ' Properties are read by column position 0 to 20, so the grid's column order must
            ' match these indexes exactly.
            .ID = gridTabla.Rows(Fil).Cells(0).Value
            .Nombre = gridTabla.Rows(Fil).Cells(1).Value
            lblNombre.Text = .Nombre
            .Area = gridTabla.Rows(Fil).Cells(2).Value
            lblArea.Text = Format(.Area, "##,##0.00")
            .d = gridTabla.Rows(Fil).Cells(3).Value
            lbld.Text = Format(.d, "##,##0.00")
            .h = gridTabla.Rows(Fil).Cells(4).Value
            lblh.Text = Format(.h, "##,##0.00")
            .ta = gridTabla.Rows(Fil).Cells(5).Value
            lblta.Text = Format(.ta, "##,##0.00")
            .b = gridTabla.Rows(Fil).Cells(6).Value
            lblb.Text = Perfil.b
            .tp = gridTabla.Rows(Fil).Cells(7).Value
            ' ho is the depth less one flange thickness; for example, d = 30.0 and tp = 1.0 give
            ' ho = 29.0.
            .ho = (.d - .tp)
            lbltp.Text = Format(.tp, "##,##0.00")
            .LamP = gridTabla.Rows(Fil).Cells(8).Value
            lblLamdaP2.Text = Format(.LamP, "##,##0.00")
            .LamA = gridTabla.Rows(Fil).Cells(9).Value
            lblLamdaA2.Text = Format(.LamA, "##,##0.00")
            .Peso = gridTabla.Rows(Fil).Cells(10).Value
            lblPeso.Text = Format(.Peso, "##,##0.00")
            .Ix = gridTabla.Rows(Fil).Cells(11).Value
            lblIx.Text = Format(.Ix, "##,##0")
            .Zx = gridTabla.Rows(Fil).Cells(12).Value
            lblZx.Text = Format(.Zx, "##,##0")
            .Sx = gridTabla.Rows(Fil).Cells(13).Value
            lblSx.Text = Format(.Sx, "##,##0")
            .rx = gridTabla.Rows(Fil).Cells(14).Value
            lblrx.Text = Format(.rx, "##,##0.00")
            .Iy = gridTabla.Rows(Fil).Cells(15).Value
            lblIy.Text = Format(.Iy, "##,##0")
            .Zy = gridTabla.Rows(Fil).Cells(16).Value
            lblZy.Text = Format(.Zy, "##,##0")
            .Sy = gridTabla.Rows(Fil).Cells(17).Value
            lblSy.Text = Format(.Sy, "##,##0")
            .ry = gridTabla.Rows(Fil).Cells(18).Value
            lblry.Text = Format(.ry, "##,##0.00")
            .J = gridTabla.Rows(Fil).Cells(19).Value
            lblJ.Text = Format(.J, "##,##0")
            .Ca = gridTabla.Rows(Fil).Cells(20).Value
            lblCa.Text = Format(.Ca, "##,##0")
            .Fy = Fy
            .Fu = Fu

        End With

        ' Ratios use the lengths held at click time; for example, Lxx = 300 and rx = 12.5 give
        ' 24.0. KLrzz is Lzz itself, with no radius, matching the "KLz =" label.
        KLrxx = Lxx / Perfil.rx
        KLryy = Lyy / Perfil.ry
        KLrzz = Lzz

        lblKLx.Visible = True
        lblKly.Visible = True
        lblKLz.Visible = True
        txtKLx.Visible = True
        txtKly.Visible = True
        txtKLz.Visible = True
        txtKLx.Text = Format(KLrxx, "##,##0.00")
        txtKly.Text = Format(KLryy, "##,##0.00")
        txtKLz.Text = Format(KLrzz, "##,##0.00")

        grbSeccion.Visible = True
        grbMedidas.Visible = True
        'Defnición del tipo de sección2
        If Perfil.LamP < 13.49 Then
            ' A flange with LamP below 13.49 is compact (code 2), otherwise slender (code 3); for
            ' example, LamP = 8.2 gives Compacta.
            txtTipoPatin.Text = "Compacta"
            TipoPatinCompresion = 2.0
        Else
            txtTipoPatin.Text = "Esbelta"
            TipoPatinCompresion = 3.0
        End If
        ' The web uses the same rule with a 35.9 limit on LamA: compact is code 2, slender is code
        ' 3.
        If Perfil.LamA < 35.9 Then
            txtTipoAlma.Text = "Compacta"
            TipoAlmaCompresion = 2.0
        Else
            txtTipoAlma.Text = "Esbelta"
            TipoAlmaCompresion = 3.0
        End If
        ' The section counts as non-slender only if both limits hold; for example, LamP = 10 with
        ' LamA = 40 gives Esbelta.
        If Perfil.LamP < 13.49 And Perfil.LamA < 35.9 Then
            Tema = "No Esbelta"
        Else
            Tema = "Esbelta"
        End If
        lblTipoPatin.Visible = True
        txtTipoPatin.Visible = True
        lblTipoAlma.Visible = True
        txtTipoAlma.Visible = True
        ' The calculate button appears only here, so resistance cannot be requested before a
        ' section row has filled Perfil.
        btnCalculaResistencia.Visible = True
    End Sub


    Private Sub frmDatosSeccion_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Fills the IR table of IRDataSet3 when the form opens, before any row can be clicked.
        Me.IRTableAdapter.Fill(Me.IRDataSet3.IR)

    End Sub
    Private Sub btnEscogePerfil_Click(sender As System.Object, e As System.EventArgs)
        gridTabla.Enabled = True
    End Sub

    'Restricciones para digitar valores tipo Double en el textBox
    Private Sub txtLx_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLx.KeyPress
        ' Accepts '.' (46), digits (48 to 57), ',' (44) and backspace (8). Any other key, such as
        ' 'a' (97) or '/' (47), shows a message, clears the whole box and is suppressed.
        KeyAscii = Asc(e.KeyChar)
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then
                Exit Sub
            ElseIf KeyAscii = 8 Then
                Exit Sub
            End If
            MsgBox("Anota un número")
            txtLx.Text = Nothing
            e.Handled = True
        End If
    End Sub
    Private Sub txtLy_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLy.KeyPress
        ' Same key filter as txtLx, applied to the y length box.
        KeyAscii = Asc(e.KeyChar)
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then
                Exit Sub
            ElseIf KeyAscii = 8 Then
                Exit Sub
            End If
            MsgBox("Anota un número")
            txtLy.Text = Nothing
            e.Handled = True
        End If
    End Sub
    Private Sub txtLz_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLz.KeyPress
        ' Same key filter as txtLx, applied to the z length box.
        KeyAscii = Asc(e.KeyChar)
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then
                Exit Sub
            ElseIf KeyAscii = 8 Then
                Exit Sub
            End If
            MsgBox("Anota un número")
            txtLz.Text = Nothing
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Selects RCDF: shows the K group and labels the lengths as L and the ratios as KL/r.
    ''' </summary>
    Private Sub btnRCDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRCDF.Click
        'Especificación del reglamento de construcción del Distrito Federal
        'Compresión
        Especificacion = "RCDF"
        btnAISC.BackColor = Color.DarkGray
        btnRCDF.BackColor = Color.Red
        btnGuardaDatos.Visible = True
        lblLetrero.Visible = True
        gbxFx.Visible = True
        pbxLpp.Visible = True
        txtLpp.Visible = True
        txtLpp.Visible = True
        pbxLra.Visible = True
        txtLra.Visible = True
        txtLra.Visible = True
        gbxK.Visible = True
        lblLx.Text = "Lx ="
        lblLy.Text = "Ly ="
        lblLz.Text = "Lz ="
        lblKLx.Text = "KLx / rx ="
        lblKly.Text = "KLy / ry ="
        lblKLz.Text = "KLz ="
        txtLx.Focus()
    End Sub
    ''' <summary>
    ''' Selects AISC: hides the K group and labels the lengths as Lc, so the ratios read as Lc/r.
    ''' </summary>
    Private Sub btnAISC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAISC.Click
        'Especificación AISC
        'Compresión
        Especificacion = "AISC"
        btnAISC.BackColor = Color.Red
        btnRCDF.BackColor = Color.DarkGray
        btnGuardaDatos.Visible = True
        lblLetrero.Visible = True
        gbxFx.Visible = True
        pbxLpp.Visible = True
        txtLpp.Visible = True
        txtLpp.Visible = True
        pbxLra.Visible = True
        txtLra.Visible = True
        txtLra.Visible = True
        gbxK.Visible = False
        lblLx.Text = "Lcx ="
        lblLy.Text = "Lcy ="
        lblLz.Text = "Lcz ="
        lblKLx.Text = "Lcx / rx ="
        lblKly.Text = "Lcy / ry ="
        lblKLz.Text = "Lcz ="
        txtLx.Focus()
    End Sub


    Private WithEvents N2 As Form
End Class

''' <summary>
''' Data form of an equal-leg angle LI in compression: specification, lengths, a row of the LI
''' table (LI.xml) and Calcula Resistencia, which opens the step-by-step results form. Steel A-36.
''' </summary>
Partial Public Class frmDatosLICompresion

    Private Sub frmDatosLICompresion_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Tabla de ángulos LI de lados iguales, junto al programa
        Dim datos As New DataSet
        datos.ReadXml(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LI.xml"))
        gridTabla.DataSource = datos.Tables("LI")
    End Sub

    Private Sub btnRCDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRCDF.Click
        'Especificación NTC 2017: Lx, Kx, Lz, Kz
        Especificacion = "RCDF"
        btnAISC.BackColor = Color.DarkGray
        btnRCDF.BackColor = Color.Red
        btnGuardaDatos.Visible = True
        lblLetrero.Visible = True
        gbxFx.Visible = True
        gbxK.Visible = True
        gbxAlma.Visible = False
        lblLz.Visible = True
        txtLz.Visible = True
        lblLx.Text = "Lx ="
        lblKLx.Text = "KLx / rx ="
        txtLx.Focus()
    End Sub

    Private Sub btnAISC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAISC.Click
        'Especificación AISC 2016: una longitud L y armadura plana o en el espacio (E5)
        Especificacion = "AISC"
        btnAISC.BackColor = Color.Red
        btnRCDF.BackColor = Color.DarkGray
        btnGuardaDatos.Visible = True
        lblLetrero.Visible = True
        gbxFx.Visible = True
        gbxK.Visible = False
        gbxAlma.Visible = True
        lblLz.Visible = False
        txtLz.Visible = False
        lblLx.Text = "L ="
        lblKLx.Text = "L / rx ="
        txtLx.Focus()
    End Sub

    Private Sub btnGuardaDatos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardaDatos.Click
        If Not IsNumeric(txtLx.Text) Then
            MsgBox("Anota el valor de la longitud")
            txtLx.Focus()
            Exit Sub
        Else
            Lxx = CDbl(txtLx.Text)
        End If

        If Especificacion = "AISC" Then
            If rbtPlana.Checked Then
                Alma = "Plana"
            Else
                Alma = "Cajon"
            End If
        Else
            If Not IsNumeric(txtLz.Text) Then
                MsgBox("Anota el valor de Lz")
                txtLz.Focus()
                Exit Sub
            Else
                Lzz = CDbl(txtLz.Text)
            End If
            If Not IsNumeric(txtKx.Text) Then
                MsgBox("Anota el valor de Kx")
                txtKx.Focus()
                Exit Sub
            Else
                Kxx = CDbl(txtKx.Text)
            End If
            If Not IsNumeric(txtKz.Text) Then
                MsgBox("Anota el valor de Kz")
                txtKz.Focus()
                Exit Sub
            Else
                Kzz = CDbl(txtKz.Text)
            End If
        End If

        gridTabla.Enabled = True
        lblEscoge.Visible = True
    End Sub

    Private Sub gridTabla_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridTabla.CellClick
        Dim Fil As Integer = gridTabla.CurrentCellAddress.Y
        Perfil = New Seccion
        Perfil.Forma = "LI"
        'Acero A-36
        Fy = 2530.0
        Perfil.Fy = 2530.0
        Perfil.Fu = 4080.0

        ' The cell indices follow the column order of LI.xml, ID (0) through ro (13). The angle has
        ' equal legs, so y, Iy and ry repeat x, Ix and rx.
        With Perfil
            .ID = gridTabla.Rows(Fil).Cells(0).Value
            .Nombre = gridTabla.Rows(Fil).Cells(1).Value
            lblNombre.Text = .Nombre
            .b = gridTabla.Rows(Fil).Cells(2).Value
            lblb.Text = Format(.b, "##,##0.00")
            .tp = gridTabla.Rows(Fil).Cells(3).Value
            lbltp.Text = Format(.tp, "##,##0.000")
            .Area = gridTabla.Rows(Fil).Cells(4).Value
            lblArea.Text = Format(.Area, "##,##0.00")
            .Peso = gridTabla.Rows(Fil).Cells(5).Value
            lblPeso.Text = Format(.Peso, "##,##0.00")
            .LamP = gridTabla.Rows(Fil).Cells(6).Value
            lblLamdaP.Text = Format(.LamP, "##,##0.00")
            .x = gridTabla.Rows(Fil).Cells(7).Value
            .y = .x
            .Ix = gridTabla.Rows(Fil).Cells(8).Value
            .Iy = .Ix
            .rx = gridTabla.Rows(Fil).Cells(9).Value
            lblrx.Text = Format(.rx, "##,##0.00")
            .ry = .rx
            .rz = gridTabla.Rows(Fil).Cells(10).Value
            lblrz.Text = Format(.rz, "##,##0.00")
            .J = gridTabla.Rows(Fil).Cells(11).Value
            .Ca = gridTabla.Rows(Fil).Cells(12).Value
            .ro = gridTabla.Rows(Fil).Cells(13).Value
        End With

        ' AISC shows L / rx; NTC the slenderness about the leg axis x and the least axis z.
        If Especificacion = "AISC" Then
            txtKLx.Text = Format(Lxx / Perfil.rx, "##,##0.00")
        Else
            KLrxx = Kxx * Lxx / Perfil.rx
            KLrzz = Kzz * Lzz / Perfil.rz
            txtKLx.Text = Format(KLrxx, "##,##0.00")
            txtKLz.Text = Format(KLrzz, "##,##0.00")
            lblKLz.Visible = True
            txtKLz.Visible = True
        End If
        lblKLx.Visible = True
        txtKLx.Visible = True
        grbSeccion.Visible = True
        btnCalculaResistencia.Visible = True
    End Sub

    Private Sub btnCalculaResistencia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculaResistencia.Click
        'Calculo de resistencia para compresión
        Select Case Especificacion
            Case Is = "AISC"
                Dim CompresionLI As New CompresionLIAISC
                ' Without local buckling the effective area is the gross area; only a reduced
                ' width overwrites it.
                Aee = Perfil.Area
                CompresionLI.Compresion(Alma, Lxx, Fy, Perfil, Fexy, Lrxx, FcrCompresionLI, Pnc, Rcc, TipoCompresion, bee, Aee, Felaa, lamalamraa, Lcrxx)
                'Esbeltez equivalente Lc/r y límite b/t de AISC tabla B4.1a
                Klrr = Lcrxx
                LamdaLI = 0.45 * Math.Sqrt(2040000 / Fy)
                FormaLICompresionAISC = New frmCompresionLIAISC
                FormaLICompresionAISC.Show()
            Case Is = "RCDF"
                CompresionNTC = New NTC_Compresion
                CompresionNTC.Compresion(Kxx, 1, Kzz, Lxx, 0, Lzz, KLrxx, 0, KLrzz, Fy, Perfil, Feee, KLL, Fexx, Xxx, Feyy, Xyy, Fezz, Xzz, Fnn, Fett, Xminn, Aefe, RcDF, Tipo, kcc, LamdaaPatin, LamdaaAlma, rooPatin, rooAlma, bee, hee)
                FormaLICompresionNTC = New frmCompresionLINTC
                FormaLICompresionNTC.Show()
        End Select
    End Sub

End Class

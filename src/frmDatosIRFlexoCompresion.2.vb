' Steps a user through checking an IR steel section for combined axial load and bending, under
' either AISC or RCDF rules. A specification button sets Especificacion and relabels the load
' boxes. btnGuardaCargas then stores the unbraced length in every length value, plus the typed
' loads for second-order analysis, and only then enables the section grid. Picking a grid row
' builds Perfil with A-992 properties and classes its flange and web for compression. The
' calculate buttons run the chosen specification's flexure, compression or combined routine on
' these shared values and open a results form; the combined check reads resistances that the
' flexure and compression runs leave behind.
Partial Public Class frmDatosIRFlexoCompresion
    Inherits System.Windows.Forms.Form

    Private Sub btnCalculaResistenciaFlexion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculaResistenciaFlexion.Click
        ' Cbb is forced to 1 on every click, before either specification routine receives it.
        Cbb = 1
        Select Case Especificacion
            Case "AISC"
                FlexionAISC = New AISCFlexionIR
                ' Every value handed to Flexion after Cbb is zeroed first, so a number from an
                ' earlier click or section cannot show through if Flexion leaves it untouched.
                TipoFlexion = 0
                TipoAlma = 0
                TipoPatin = 0
                Lpp = 0
                Lrr = 0
                rtt = 0
                rtss = 0
                LamdaP2 = 0
                LamdaP3 = 0
                LamdaA2 = 0
                LamdaA3 = 0
                kcc = 0
                Mpp = 0
                MnFF = 0
                MnLatt = 0
                MnLocc = 0
                MrFF = 0
                Mrr = 0
                Mrry = 0
                MrLatt = 0
                MrLocc = 0
                FcrLat = 0
                FcrLoc = 0
                Rpcc = 0
                Rpgg = 0
                aww = 0

                ' Lbb comes from btnGuardaCargas and Perfil from the grid pick. The remaining
                ' arguments follow in the same order in which they were cleared above.
                FlexionAISC.Flexion(Lbb, Perfil, Cbb, TipoFlexion, TipoPatin, TipoAlma, Lpp, Lrr, rtt, rtss, LamdaP2, LamdaP3, LamdaA2, LamdaA3, kcc, Mpp, MnFF, MnLatt, MnLocc, MrFF, Mrr, Mrry, MrLatt, MrLocc, FcrLat, FcrLoc, Rpcc, Rpgg, aww)

                ' Flexion's Mrry is overwritten with 3163.5 × Zy, where 3163.5 is 0.9 × 3515, the
                ' Fy set on row pick. For Zy = 100 this gives 316,350, which the combined check
                ' divides by 100000 to get 3.16.
                Mrry = 3163.5 * Perfil.Zy
                ' A new results form is created on every click, and its labels are filled before
                ' Show, so the values are already in place when it appears.
                FormaCompacta = New frmFlexionAISC()


                'AQUI DEBO PASAR LOS DATOS PARA QUE EN EL NUEVO FORMULARIO SI APAREZCAN
                With Perfil
                    FormaCompacta.lblNombre.Text = .Nombre
                    FormaCompacta.lblb.Text = Format(.b, "##,##0.00")
                    FormaCompacta.lbltp.Text = Format(.tp, "##,##0.00")
                    FormaCompacta.lbld.Text = Format(.d, "##,##0.00")
                    FormaCompacta.lblta.Text = Format(.ta, "##,##0.00")
                    FormaCompacta.lblZx.Text = Format(.Zx, "##,##0")
                    FormaCompacta.lblSx.Text = Format(.Sx, "##,##0")
                    FormaCompacta.lblIy.Text = Format(.Iy, "##,##0")
                    FormaCompacta.lblry.Text = Format(.ry, "##,##0.00")
                    FormaCompacta.lblCa.Text = Format(.Ca, "##,##0")
                    FormaCompacta.lblJ.Text = Format(.J, "##,##0")
                    FormaCompacta.lblb2t.Text = Format(.LamP, "##,##0.00")
                    FormaCompacta.lblht.Text = Format(.LamA, "##,##0.00")
                    ' The four limit boxes show LamPp, LamrP, Lampa and Lamra as they stand, at
                    ' two decimals; they are not recomputed in this handler.
                    FormaCompacta.txtLpp.Text = Format(LamPp, "##,##0.00")
                    FormaCompacta.txtLrp.Text = Format(LamrP, "##,##0.00")
                    FormaCompacta.txtLpa.Text = Format(Lampa, "##,##0.00")
                    FormaCompacta.txtLra.Text = Format(Lamra, "##,##0.00")
                End With

                FormaCompacta.grbSeccion.Visible = True
                FormaCompacta.btnAdelante.Visible = True
                FormaCompacta.Show()

            Case "RCDF"
                ' The RCDF routine takes Cbb before Lbb, the reverse of the AISC order, and clears
                ' its own set of results before the call.
                FlexionNTC = New NTC_Flexion
                TipoFlexion = 0
                TipoAlma = 0
                TipoPatin = 0
                Xrr = 0
                Lrr = 0
                Xuu = 0
                Luu = 0
                kcc = 0
                Mpp = 0
                MrFF = 0
                Myyy = 0
                Meee = 0
                MrFF = 0
                MnLatt = 0
                MrLatt = 0
                MnLocc = 0
                MrLocc = 0
                Mrr = 0
                Mrry = 0
                kcc = 0
                ' MrxDF and MryDF filled here are later passed to the RCDF combined check as the
                ' bending resistances.
                FlexionNTC.Flexion(Cbb, Lbb, Perfil, TipoFlexion, TipoPatin, TipoAlma, Xrr, Xuu, Lrr, Luu, Mpp, Myyy, Meee, MrFF, MnLatt, MrLatt, MnLocc, MrLocc, MrxDF, MryDF, kcc)
                ' The same 3163.5 × Zy override as in the AISC branch.
                Mrry = 3163.5 * Perfil.Zy
                ' frmFlexionNTC's Load and the boxes below read the fixed NTC slenderness limits.
                frmDatosIRFlexion.LimitesEsbeltez()
                FormaFlexion1y2 = New frmFlexionNTC

                With Perfil
                    FormaFlexion1y2.lblNombre.Text = .Nombre
                    FormaFlexion1y2.lblb.Text = Format(.b, "##,##0.00")
                    FormaFlexion1y2.lbltp.Text = Format(.tp, "##,##0.00")
                    FormaFlexion1y2.lbld.Text = Format(.d, "##,##0.00")
                    FormaFlexion1y2.lblta.Text = Format(.ta, "##,##0.00")
                    FormaFlexion1y2.lblZx.Text = Format(.Zx, "##,##0")
                    FormaFlexion1y2.lblSx.Text = Format(.Sx, "##,##0")
                    FormaFlexion1y2.lblIy.Text = Format(.Iy, "##,##0")
                    FormaFlexion1y2.lblry.Text = Format(.ry, "##,##0.00")
                    FormaFlexion1y2.lblCa.Text = Format(.Ca, "##,##0")
                    FormaFlexion1y2.lblJ.Text = Format(.J, "##,##0")
                    FormaFlexion1y2.lblb2t.Text = Format(.LamP, "##,##0.00")
                    FormaFlexion1y2.lblht.Text = Format(.LamA, "##,##0.00")
                    ' The six limit boxes show LamdaP1–3 and LamdaA1–3 as they stand after
                    ' LimitesEsbeltez has run above.
                    FormaFlexion1y2.txtLp1.Text = Format(LamdaP1, "##,##0.00")
                    FormaFlexion1y2.txtLp2.Text = Format(LamdaP2, "##,##0.00")
                    FormaFlexion1y2.txtLp3.Text = Format(LamdaP3, "##,##0.00")
                    FormaFlexion1y2.txtLa1.Text = Format(LamdaA1, "##,##0.00")
                    FormaFlexion1y2.txtLa2.Text = Format(LamdaA2, "##,##0.00")
                    FormaFlexion1y2.txtLa3.Text = Format(LamdaA3, "##,##0.00")
                End With

                FormaFlexion1y2.grbSeccion.Visible = True
                FormaFlexion1y2.btnAdelante.Visible = True
                FormaFlexion1y2.Show()

        End Select


    End Sub

    Private Sub btnCalculaResistenciaCompresion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculaResistenciaCompresion.Click
        'Calculo de resistencia para compresión
        Select Case Especificacion
            Case "AISC"
                ' Results from an earlier compression run are cleared before the call. Rcc from
                ' this call is what the AISC combined check later divides by 1000.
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
                ' The axis lengths come from btnGuardaCargas and Fy from the row pick, so both
                ' steps must precede this one.
                Compresion.Compresion(Lxx, Lyy, Lzz, Fy, Perfil, Fexyy, Fezz, Fee, Fcrxyz, Pnn, Rcc, TipoCompresion, bee, hee, Aee, Felpp, Felaa, c11, c22, lamplamrpp, lamalamraa)
                FormaIRCompresionAISC = New frmCompresionAISC
                FormaIRCompresionAISC.Show()
            Case "RCDF"
                CompresionNTC = New NTC_Compresion
                ' The three leading 1s are fixed arguments. KLrxx, KLryy and KLrzz were computed
                ' on row pick, and RcDF from this call is read by the RCDF combined check.
                CompresionNTC.Compresion(1, 1, 1, Lxx, Lyy, Lzz, KLrxx, KLryy, KLrzz, Fy, Perfil, Feee, KLL, Fexx, Xxx, Feyy, Xyy, Fezz, Xzz, Fnn, Fett, Xminn, Aefe, RcDF, Tipo, kcc, LamdaaPatin, LamdaaAlma, rooPatin, rooAlma, bee, hee)
                FormaIRCompresionNTC = New frmCompresionNTC
                FormaIRCompresionNTC.Show()
        End Select
    End Sub

    ''' <summary>
    ''' Loads in Ton and Ton-m against the resistances as the results forms show them: Pc = Rcc /
    ''' 1000, Mcx = Mrr / 100000, Mcy = Mrry / 100000 (AISC); RcDF in kg and MrxDF, MryDF in kg-cm
    ''' (RCDF, rescaled inside Flexocompresion).
    ''' </summary>
    Private Sub btnCalculaResistenciaFlexoCompresion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculaResistenciaFlexoCompresion.Click
        Select Case Especificacion
            Case "AISC"
                FlexocompresionAISC = New AISC_FlexoCompresion
                ' Suma and Suma2 are zeroed before the call so that no earlier total carries into
                ' this run.
                Suma = 0
                Suma2 = 0
                ' Rcc / 1000 fills two parameter slots; with Rcc = 250000 both receive 250.
                FlexocompresionAISC.FlexoCompresion(Prr, Rcc / 1000, Rcc / 1000, Mrxx, Mrr / 100000, Mryy, Mrry / 100000, Suma, Suma2)
                FormaFlexoCompresion = New frmFlexoCompresion
                FormaFlexoCompresion.Show()
            Case "RCDF"
                FlexocompresionNTC = New NTC_Flexocompresion
                SumaExt = 0
                SumaSimple = 0
                SumaCol = 0
                ' Fy × Area / 1000 is passed as the axial yield load; with Fy = 3515 and Area =
                ' 100 that is 351.5.
                FlexocompresionNTC.Flexocompresion(Perfil, Fy * Perfil.Area / 1000, Prr, RcDF, Muoxx, Mxuoxx, MrxDF, Muoyy, Mxuoyy, MryDF, SumaExt, SumaSimple, SumaCol)
                FormaFlexoCompresionNTC = New frmFlexoxompresionNTC
                FormaFlexoCompresionNTC.Show()
        End Select
    End Sub

    Private Sub btnCalculaSegundoOrden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculaSegundoOrden.Click
        Select Case Especificacion
            Case "AISC"
                ' Only opens the second-order form for the chosen specification; nothing is
                ' computed here, and nothing opens if no specification has been picked.
                FormaSegundoOrden = New SegundoOrden
                FormaSegundoOrden.Show()
            Case "RCDF"
                FormaSegundoOrdenNTC = New SegundoOrdenNTC
                FormaSegundoOrdenNTC.Show()
        End Select
    End Sub

    ''' <summary>
    ''' Reads the picked row by this grid's column order: ID, Nombre, Zx, Area, b/2tf, h/tw, d, h,
    ''' tw, bf, tf, peso, Ix, Sx, rx, Iy, Zy, Sy, ry, J, Cw.
    ''' </summary>
    Private Sub gridTabla_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridTabla.CellClick
        ' The row comes from the current cell address rather than from e. A fresh Seccion replaces
        ' any earlier pick.
        Dim Fil As Integer = gridTabla.CurrentCellAddress.Y
        Perfil = New Seccion
        Perfil.Forma = "IR"
        ' Steel is fixed to A-992 on every pick, Fy 3515 and Fu 4570 kg/cm2; both are copied into
        ' the section below.
        Fy = 3515.0
        Fu = 4570

        lblAcero.Text = "Acero A-992"
        lblFy.Text = "Fy = 3,515 kg/cm2   (345 MPa)"

        With Perfil
            .ID = gridTabla.Rows(Fil).Cells(0).Value
            .Nombre = gridTabla.Rows(Fil).Cells(1).Value
            lblNombre.Text = .Nombre
            .Zx = gridTabla.Rows(Fil).Cells(2).Value
            lblZx.Text = Format(.Zx, "##,##0")
            .Area = gridTabla.Rows(Fil).Cells(3).Value
            lblArea.Text = Format(.Area, "##,##0.00")
            .LamP = gridTabla.Rows(Fil).Cells(4).Value
            .LamA = gridTabla.Rows(Fil).Cells(5).Value
            .d = gridTabla.Rows(Fil).Cells(6).Value
            lbld.Text = Format(.d, "##,##0.00")
            .h = gridTabla.Rows(Fil).Cells(7).Value
            .ta = gridTabla.Rows(Fil).Cells(8).Value
            lblta.Text = Format(.ta, "##,##0.00")
            .b = gridTabla.Rows(Fil).Cells(9).Value
            lblb.Text = Format(.b, "##,##0.00")
            .tp = gridTabla.Rows(Fil).Cells(10).Value
            lbltp.Text = Format(.tp, "##,##0.00")
            ' ho is derived as d − tp; for d = 30.0 and tp = 1.0 it is 29.0.
            .ho = (.d - .tp)
            .Peso = gridTabla.Rows(Fil).Cells(11).Value
            lblPeso.Text = Format(.Peso, "##,##0.00")
            .Ix = gridTabla.Rows(Fil).Cells(12).Value
            lblIx.Text = Format(.Ix, "##,##0")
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

        ' The slenderness ratios use the lengths stored by btnGuardaCargas, which is why the grid
        ' stays disabled until that save succeeds. With Lxx = 300 and rx = 12.5, KLrxx = 24. KLrzz
        ' takes the length unchanged.
        KLrxx = Lxx / Perfil.rx
        KLryy = Lyy / Perfil.ry
        KLrzz = Lzz

        grbSeccion.Visible = True
        grbMedidas.Visible = True
        ' The limits are strict, so a LamP of exactly 13.49, or a LamA of exactly 35.9, is already
        ' classed Esbelta. Code 2 or 3 goes to TipoPatinCompresion or TipoAlmaCompresion.
        If Perfil.LamP < 13.49 Then
            txtTipoPatinComp.Text = "Compacta"
            TipoPatinCompresion = 2.0
        Else
            txtTipoPatinComp.Text = "Esbelta"
            TipoPatinCompresion = 3.0
        End If
        If Perfil.LamA < 35.9 Then
            txtTipoAlmaComp.Text = "Compacta"
            TipoAlmaCompresion = 2.0
        Else
            txtTipoAlmaComp.Text = "Esbelta"
            TipoAlmaCompresion = 3.0
        End If
        lblTipoCompresion.Visible = True
        lblTipoPatinComp.Visible = True
        txtTipoPatinComp.Visible = True
        lblTipoAlmaComp.Visible = True
        txtTipoAlmaComp.Visible = True

        ' For first-order analysis the next step offered is the second-order form; otherwise the
        ' compression button appears.
        If Analisis = "Primero" Then
            btnCalculaSegundoOrden.Visible = True
        Else
            btnCalculaResistenciaCompresion.Visible = True
        End If
    End Sub

    Private Sub btnAISC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAISC.Click
        ' Picking a specification only sets Especificacion, highlights its button and relabels the
        ' boxes; every calculate handler branches on that string.
        Especificacion = "AISC"
        btnAISC.BackColor = Color.Red
        btnRCDF.BackColor = Color.DarkGray
        lblLetreroInicial.Visible = True
        lblLongitudes.Visible = True
        txtL.Visible = True
        lblcmL.Visible = True

        ' Loads are typed on this form only for second-order analysis. Otherwise the load group
        ' stays hidden and btnGuardaCargas takes the moments from Muoxx and Muoyy.
        If Analisis = "Segundo" Then

            grbFuerzas.Visible = True
            lblLetreroInicial.Text = "Anota la longitud libre sin arriostrar y las cargas requeridas"
        Else
            grbFuerzas.Visible = False
            lblLetreroInicial.Text = "Anota la longitud libre sin arriostrar"
            If grbFuerzas.Visible = True Then
                btnCalculaSegundoOrden.Visible = True
            End If

        End If

        ' AISC labels: required Pr, Mrx and Mry against available Pc, Mcx and Mcy.
        lblPr.Text = "Pr ="
        lblMrx.Text = "Mrx ="
        lblMry.Text = "Mry ="
        lblPc.Text = "Pc ="
        lblMcx.Text = "Mcx ="
        lblMcy.Text = "Mcy ="
        txtL.Focus()

    End Sub

    Private Sub btnRCDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRCDF.Click
        Especificacion = "RCDF"
        btnRCDF.BackColor = Color.Red
        btnAISC.BackColor = Color.DarkGray
        lblLetreroInicial.Visible = True
        lblLongitudes.Visible = True
        txtL.Visible = True
        lblcmL.Visible = True

        If Analisis = "Segundo" Then

            grbFuerzas.Visible = True
            lblLetreroInicial.Text = "Anota la longitud libre sin arriostrar y las cargas requeridas"
        Else
            grbFuerzas.Visible = False
            lblLetreroInicial.Text = "Anota la longitud libre sin arriostrar"
            If grbFuerzas.Visible = True Then
                btnCalculaSegundoOrden.Visible = True
            End If

        End If

        ' RCDF labels for the same six boxes: Pu, Muox and Muoy against Rc, Mrx and Mry.
        lblPr.Text = "Pu ="
        lblMrx.Text = "Muox ="
        lblMry.Text = "Muoy ="
        lblPc.Text = "Rc ="
        lblMcx.Text = "Mrx ="
        lblMcy.Text = "Mry ="
        txtL.Focus()
    End Sub

    Private Sub btnGuardaCargas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardaCargas.Click

        ' An empty box, or text that is not a number, is rejected here; the text is otherwise converted with CDbl as typed.
        If Not IsNumeric(txtL.Text) Then
            MsgBox("Anota el valor de la longitud")
            txtL.Focus()
            Exit Sub
        Else
            L = CDbl(txtL.Text)
        End If

        ' One length feeds every axis, Lbb and Lentre; saving again overwrites all five.
        Lxx = L
        Lyy = L
        Lzz = L
        Lbb = L
        Lentre = L


        If Analisis = "Segundo" Then

            ' Each load is checked in turn, and the first empty or non-numeric box stops the save before the
            ' table is enabled.
            If Not IsNumeric(txtPr.Text) Then
                MsgBox("Anota el valor de Pr en Ton")
                txtPr.Focus()
                Exit Sub
            Else
                Prr = CDbl(txtPr.Text)  'Pr= carga axial requerida para diseño por segundo orden Ton
                ' Each echo box shows its load times 9.8069, rounded to a whole number; Pr = 10
                ' shows as 98.
                txtPrInt.Text = Format(Prr * 9.8069, "##,##0")

            End If

            If Not IsNumeric(txtMrx.Text) Then
                MsgBox("Anota el valor de Mrx en Ton-m")
                txtMrx.Focus()
                Exit Sub
            Else
                Mrxx = CDbl(txtMrx.Text) 'Mrx=Mux=Mntx=Mlt=B2Mo2=B2alpha*Muo en Ton-m
                txtMrxInt.Text = Format(Mrxx * 9.8069, "##,##0")

            End If

            If Not IsNumeric(txtMry.Text) Then
                MsgBox("Anota el valor de Mry en Ton-m")
                txtMry.Focus()
                Exit Sub
            Else
                Mryy = CDbl(txtMry.Text)  'Mry=B1Muo2 en Ton-m
                txtMryInt.Text = Format(Mryy * 9.8069, "##,##0")

            End If


            ' In second-order analysis the typed moments also become the Muo and Mxuo values that
            ' the RCDF combined check reads.
            Muoxx = Mrxx
            Muoyy = Mryy
            Mxuoxx = Mrxx
            Mxuoyy = Mryy
        Else
            ' Without typed loads, Mrxx and Mryy take Muoxx and Muoyy as they already stand.
            Mrxx = Muoxx
            Mryy = Muoyy
        End If

        lblEscoge.Visible = True

        ' Enabling the grid last means a row can be picked only after the length, and any loads,
        ' have passed validation.
        gridTabla.Enabled = True

    End Sub

    Private Sub txtL_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtL.KeyPress
        ' Allowed keys are '.' (46), digits 48–57, comma (44) and backspace (8). Any other key,
        ' such as '-' (45) or '/' (47), shows a message, empties the whole box and is swallowed.
        ' Several dots can still be typed, so the IsNumeric check in btnGuardaCargas stays the
        ' final gate.
        KeyAscii = Asc(e.KeyChar)

        If (KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47) Then
            If KeyAscii = 44 Then
                Exit Sub
            ElseIf KeyAscii = 8 Then
                Exit Sub
            End If
            MsgBox("Anota un número")
            txtL.Text = ""
            e.Handled = True
        End If

    End Sub

    Private Sub txtMrx_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMrx.KeyPress
        ' Same key filter as txtL_KeyPress, applied to the Mrx box.
        KeyAscii = Asc(e.KeyChar)

        If (KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47) Then
            If KeyAscii = 44 Then
                Exit Sub
            ElseIf KeyAscii = 8 Then
                Exit Sub
            End If
            MsgBox("Anota un número")
            txtMrx.Text = ""
            e.Handled = True
        End If
    End Sub

    Private Sub txtPr_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPr.KeyPress
        ' Same key filter as txtL_KeyPress, applied to the Pr box.
        KeyAscii = Asc(e.KeyChar)

        If (KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47) Then
            If KeyAscii = 44 Then
                Exit Sub
            ElseIf KeyAscii = 8 Then
                Exit Sub
            End If
            MsgBox("Anota un número")
            txtPr.Text = ""
            e.Handled = True
        End If
    End Sub

    Private Sub txtMry_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMry.KeyPress
        ' Same key filter as txtL_KeyPress, applied to the Mry box.
        KeyAscii = Asc(e.KeyChar)

        If (KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47) Then
            If KeyAscii = 44 Then
                Exit Sub
            ElseIf KeyAscii = 8 Then
                Exit Sub
            End If
            MsgBox("Anota un número")
            txtMry.Text = ""
            e.Handled = True
        End If
    End Sub

End Class

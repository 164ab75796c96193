' The form lets the user pick a steel section from a grid and compute its bending resistance under
' the AISC or RCDF rules held in Especificacion. btnCalculaCb_Click shows the moment inputs.
' btnGuardaCb_Click computes or reads Cb and then enables the grid, so a Cb value exists before
' any row can be picked. gridTabla_CellClick loads the clicked row into Perfil and gives a first
' flange and web class. btnCalculaResistencia_Click zeroes the shared result fields, calls the
' chosen calculator, and reads those same fields afterwards to fill the result labels and a detail
' form.
Partial Public Class frmDatosIRFlexion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The result fields are zeroed before each call because the display below treats MrLatt = 0
    ''' and MrLocc = 0 as "no buckling". A value left over from an earlier section would otherwise
    ''' show a failure mode that does not apply.
    ''' </summary>
    Private Sub btnCalculaResistencia_Click(sender As System.Object, e As System.EventArgs) Handles btnCalculaResistencia.Click
        Select Case Especificacion
            Case "AISC"
                FlexionAISC = New AISCFlexionIR

                ' The three Tipo fields are reset too, so the class labels below show only what
                ' this calculation produced, not the first classification from the grid click.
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
                MrLatt = 0
                MrLocc = 0
                FcrLat = 0
                FcrLoc = 0
                Rpcc = 0
                Rpgg = 0

                aww = 0

                ' Argument order differs from the RCDF call: Lbb comes before Perfil and Cbb here.
                ' Mrry is passed but is not reset beforehand.
                FlexionAISC.Flexion(Lbb, Perfil, Cbb, TipoFlexion, TipoPatin, TipoAlma, Lpp, Lrr, rtt, rtss, LamdaP2, LamdaP3, LamdaA2, LamdaA3, kcc, Mpp, MnFF, MnLatt, MnLocc, MrFF, Mrr, Mrry, MrLatt, MrLocc, FcrLat, FcrLoc, Rpcc, Rpgg, aww)

            Case "RCDF"
                FlexionNTC = New NTC_Flexion
                ' This branch resets the fields the RCDF calculator uses, including Xrr, Xuu, Luu,
                ' Myyy and Meee, which the AISC call does not take.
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
                kcc = 0
                ' Cbb is the first argument here, unlike the AISC call, so the two signatures must
                ' not be swapped when editing.
                FlexionNTC.Flexion(Cbb, Lbb, Perfil, TipoFlexion, TipoPatin, TipoAlma, Xrr, Xuu, Lrr, Luu, Mpp, Myyy, Meee, MrFF, MnLatt, MrLatt, MnLocc, MrLocc, Mrr, Mrry, kcc)
        End Select
        ' Datos picks between the full result panel and a reduced view that keeps the button and
        ' example picture visible.
        If Datos Then
            pbxEjemplo.Visible = False
            btnCalculaResistencia.Visible = False
            ' A flange class above 2 hides the flexure row. Moments divide by 100000 to turn kg·cm
            ' into Ton-m, and times 9.806 give kN·m; e.g. MrFF = 2,500,000 shows 25.00 and 245.15.
            If TipoPatin > 2 Then
                lblFlexión.Visible = False
                lblMf.Visible = False
                lbltxtMf.Visible = False
                lbltxtMfInt.Visible = False
                lblcmMf.Visible = False
                lblcmMfInt.Visible = False
            Else
                lblFlexión.Visible = True
                lblMf.Visible = True
                lbltxtMf.Visible = True
                lbltxtMfInt.Visible = True
                lblcmMf.Visible = True
                lblcmMfInt.Visible = True
                lbltxtMf.Text = Format(MrFF / 100000, "##,##0.00")
                lbltxtMfInt.Text = Format((MrFF * 9.806 / 100000), "##,##0.00")
            End If
            ' Zero lateral resistance is read as "no lateral buckling" and hides the row, which is
            ' why the field must be reset before each calculation.
            If MrLatt = 0 Then
                lblLateral.Visible = True
                lblLateral.Text = "No existe pandeo lateral"
                lblMLat.Visible = False
                lbltxtMLat.Visible = False
                lbltxtMLatInt.Visible = False
                lblcmMLat.Visible = False
                lblcmMLatInt.Visible = False
            Else
                lblLateral.Visible = True
                lblLateral.Text = "Resistencia a Flexión por pandeo lateral"
                lblMLat.Visible = True
                lbltxtMLat.Visible = True
                lbltxtMLatInt.Visible = True
                lblcmMLat.Visible = True
                lblcmMLatInt.Visible = True
                lbltxtMLat.Text = Format(MrLatt / 100000, "##,##0.00")
                lbltxtMLatInt.Text = Format((MrLatt * 9.806 / 100000), "##,##0.00")
            End If
            ' Zero local resistance is read as "no local buckling", in the same way as the lateral
            ' case above.
            If MrLocc = 0 Then
                lblLocal.Visible = True
                lblLocal.Text = "No existe pandeo local"
                lblMLoc.Visible = False
                lbltxtMLoc.Visible = False
                lbltxtMLocInt.Visible = False
                lblcmMLoc.Visible = False
                lblcmMLocInt.Visible = False
            Else
                lblLocal.Visible = True
                lblLocal.Text = "Resistencia a Flexión por pandeo local"
                lblMLoc.Visible = True
                lbltxtMLoc.Visible = True
                lbltxtMLocInt.Visible = True
                lblcmMLoc.Visible = True
                lblcmMLocInt.Visible = True
                lbltxtMLoc.Text = Format(MrLocc / 100000, "##,##0.00")
                lbltxtMLocInt.Text = Format((MrLocc * 9.806 / 100000), "##,##0.00")

            End If

            ' AISC shows words for the class, with classes 1 and 2 both shown as compact. A class
            ' outside 1 to 4 leaves the previous text unchanged.
            If Especificacion = "AISC" Then
                Select Case TipoAlma
                    Case 1, 2
                        Tema = "Compacta"
                        txtTipoAlma.Text = "Compacta"
                    Case 3
                        txtTipoAlma.Text = "No Compacta"
                    Case 4
                        txtTipoAlma.Text = "Esbelta"
                End Select
                lblTipoAlma.Visible = True
                txtTipoAlma.Visible = True
                Select Case TipoPatin
                    Case 1, 2
                        txtTipoPatin.Text = "Compacto"
                    Case 3
                        txtTipoPatin.Text = "No Compacto"
                    Case 4
                        txtTipoPatin.Text = "Esbelto"
                End Select
                lblTipoPatin.Visible = True
                txtTipoPatin.Visible = True
            Else
                ' RCDF shows the class number itself. Again, a value outside 1 to 4 keeps the old
                ' text.
                Select Case TipoAlma
                    Case 1
                        txtTipoAlma.Text = "1"
                    Case 2
                        txtTipoAlma.Text = "2"
                    Case 3
                        txtTipoAlma.Text = "3"
                    Case 4
                        txtTipoAlma.Text = "4"
                End Select
                lblTipoAlma.Visible = True
                txtTipoAlma.Visible = True
                Select Case TipoPatin
                    Case 1
                        txtTipoPatin.Text = "1"
                    Case 2
                        txtTipoPatin.Text = "2"
                    Case 3
                        txtTipoPatin.Text = "3"
                    Case 4
                        txtTipoPatin.Text = "4"
                End Select
                lblTipoPatin.Visible = True
                txtTipoPatin.Visible = True
            End If
            lblRsistencia.Visible = True
            lblMr.Visible = True
            lbltxtMr.Visible = True
            lbltxtMrInt.Visible = True
            lblcmMr.Visible = True
            lblcmMrInt.Visible = True
            ' Mrr is shown in both unit sets under the resistance heading whatever the buckling
            ' rows show.
            lbltxtMr.Text = Format(Mrr / 100000, "##,##0.00")
            lbltxtMrInt.Text = Format((Mrr * 9.806 / 100000), "##,##0.00")
        Else
            btnCalculaResistencia.Visible = True
            pbxEjemplo.Visible = True

            If MrFF = 0 Then
                lblFlexión.Visible = False
            Else
                lblFlexión.Visible = True
            End If


            If MrLatt = 0 Then
                lblLateral.Visible = False
            Else
                lblLateral.Visible = True
            End If

            If MrLocc = 0 Then
                lblLocal.Visible = False
            Else
                lblLocal.Visible = True
            End If
        End If

        ' A new detail form opens on every click, whether or not Datos is set. Only the AISC form
        ' also receives the four slenderness limits.
        If Especificacion = "AISC" Then
            FormaCompacta = New frmFlexionAISC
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
                FormaCompacta.txtLpp.Text = Format(LamdaP2, "##,##0.00")
                FormaCompacta.txtLrp.Text = Format(LamdaP3, "##,##0.00")
                FormaCompacta.txtLpa.Text = Format(LamdaA2, "##,##0.00")
                FormaCompacta.txtLra.Text = Format(LamdaA3, "##,##0.00")
            End With
            FormaCompacta.Show()
            FormaCompacta.Focus()
        Else
            ' The RCDF detail form gets the same section properties but no slenderness limits.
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
            End With
            FormaFlexion1y2.Show()
            FormaFlexion1y2.Focus()

        End If
    End Sub

    ''' <summary>
    ''' The row is taken from CurrentCellAddress rather than from e, and a fresh Seccion replaces
    ''' Perfil on every click. Steel strengths are fixed at Fu 4570 and Fy 3515 kg/cm2 for every
    ''' row. Grid columns 0 to 23 must stay in the order read here.
    ''' </summary>
    Private Sub gridTabla_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridTabla.CellClick

        Dim ren, columna As Integer
        ren = gridTabla.CurrentCellAddress.Y
        columna = gridTabla.CurrentCellAddress.X
        Perfil = New Seccion
        With Perfil
            .Forma = "IR"
            .Fu = 4570
            .Fy = 3515
            lblAcero.Text = "Acero A-992   y   A-572 Gr50"
            lblFy.Text = "Fy = 3,515 kg/cm2  (345 MPa)"
            .ID = gridTabla.Rows(ren).Cells(0).Value
            .Nombre = gridTabla.Rows(ren).Cells(1).Value
            lblNombre.Text = .Nombre
            .Zx = gridTabla.Rows(ren).Cells(2).Value
            lblZx.Text = Format(.Zx, "##,##0")
            .Sx = gridTabla.Rows(ren).Cells(3).Value
            lblSx.Text = Format(.Sx, "##,##0")
            .d = gridTabla.Rows(ren).Cells(4).Value
            lbld.Text = Format(.d, "##,##0.00")
            .h = gridTabla.Rows(ren).Cells(5).Value
            .ta = gridTabla.Rows(ren).Cells(6).Value
            lblta.Text = Format(.ta, "##,##0.00")
            .b = gridTabla.Rows(ren).Cells(7).Value
            lblb.Text = Format(.b, "##,##0.00")
            .tp = gridTabla.Rows(ren).Cells(8).Value
            lbltp.Text = Format(.tp, "##,##0.00")
            ' ho is the distance between flange mid-planes, d minus one flange thickness; e.g. d =
            ' 30.5, tp = 1.0 gives 29.5.
            .ho = .d - .tp
            .LamP = gridTabla.Rows(ren).Cells(9).Value
            .LamA = gridTabla.Rows(ren).Cells(10).Value
            .kdis = gridTabla.Rows(ren).Cells(11).Value
            .g = gridTabla.Rows(ren).Cells(12).Value
            .Dt = gridTabla.Rows(ren).Cells(13).Value
            .Peso = gridTabla.Rows(ren).Cells(14).Value
            lblPeso.Text = Format(.Peso, "##,##0.00")
            .Area = gridTabla.Rows(ren).Cells(15).Value
            lblArea.Text = Format(.Area, "##,##0.00")
            .Ix = gridTabla.Rows(ren).Cells(16).Value
            lblIx.Text = Format(.Ix, "##,##0")
            .rx = gridTabla.Rows(ren).Cells(17).Value
            lblrx.Text = Format(.rx, "##,##0.00")
            .Iy = gridTabla.Rows(ren).Cells(18).Value
            lblIy.Text = Format(.Iy, "##,##0")
            .Zy = gridTabla.Rows(ren).Cells(19).Value
            lblZy.Text = Format(.Zy, "##,##0")
            .Sy = gridTabla.Rows(ren).Cells(20).Value
            lblSy.Text = Format(.Sy, "##,##0")
            .ry = gridTabla.Rows(ren).Cells(21).Value
            lblry.Text = Format(.ry, "##,##0.00")
            .J = gridTabla.Rows(ren).Cells(22).Value
            lblJ.Text = Format(.J, "##,##0")
            .Ca = gridTabla.Rows(ren).Cells(23).Value
            lblCa.Text = Format(.Ca, "##,##0")

        End With
        ' AISC classification uses the current LamdaP2 field. At or under it the flange is class 2
        ' (compact), otherwise class 3. Class 4 is never set here.
        If Especificacion = "AISC" Then
            If Perfil.LamP <= LamdaP2 Then  'for AISC 05 LamP2 reemplaces LamP1
                TipoPatin = 2
                txtTipoPatin.Text = "Compacto"
            Else
                TipoPatin = 3
                txtTipoPatin.Text = "No Compacto"
            End If

            'AISC 05 TipoAlma=2 is compact
            TipoAlma = 2
            ' Under AISC the web is always set to class 2 at this point, whatever LamA is.
            txtTipoAlma.Text = "Compacta"
        Else
            ' RCDF splits the flange into three classes by LamdaP1 and LamdaP2; e.g. LamP between
            ' the two limits gives class 2.
            If Perfil.LamP <= LamdaP1 Then
                TipoPatin = 1
                txtTipoPatin.Text = "1"
            ElseIf Perfil.LamP <= LamdaP2 Then
                TipoPatin = 2
                txtTipoPatin.Text = "2"
            Else
                TipoPatin = 3
                txtTipoPatin.Text = "3"
            End If

            ' The web gets only classes 1 or 2 here, split at LamdaA1.
            If Perfil.LamA <= LamdaA1 Then
                TipoAlma = 1
                txtTipoAlma.Text = "1"
            Else
                TipoAlma = 2
                txtTipoAlma.Text = "2"
            End If
        End If

        ' Tema is set to "Compacta" for every row, whatever classes were found above.
        Tema = "Compacta"


        lblTipoPatin.Visible = True
        txtTipoPatin.Visible = True
        lblTipoAlma.Visible = True
        txtTipoAlma.Visible = True

        ' The section panels and the resistance button appear only after a row is chosen, so a
        ' calculation always has a Perfil.
        grbSeccion.Visible = True
        grbMedidas.Visible = True
        btnCalculaResistencia.Visible = True
    End Sub

    ''' <summary>
    ''' Setting CalculaCb makes btnGuardaCb_Click compute Cb from the moments instead of taking a
    ''' typed value. The button hides itself afterwards.
    ''' </summary>
    Private Sub btnCalculaCb_Click(sender As System.Object, e As System.EventArgs) Handles btnCalculaCb.Click
        CalculaCb = True
        ' The message tells the user to enter moments in Ton-m and use the buttons beside them to
        ' see kN values.
        lblLetreroCb.Text = "Anota los valores de los momentos en Ton-m, al terminar aprieta el botón Guarda Cb. Para ver el valor enkN aprieta el botón junto al momento"
        lblLetreroCb.BackColor = Color.Blue
        pbxCb.Visible = True
        txtCb.Visible = True
        btnMmax.Visible = True
        lblMmax.Visible = True
        txtMmax.Visible = True
        txtMmaxInt.Visible = True
        lblcmMmax.Visible = True
        lblcmMmaxInt.Visible = True
        btnMA.Visible = True
        lblMa.Visible = True
        txtMa.Visible = True
        txtMaInt.Visible = True
        lblcmMa.Visible = True
        lblcmMaInt.Visible = True
        btnMB.Visible = True
        lblMb.Visible = True
        txtMb.Visible = True
        txtMbInt.Visible = True
        lblcmMb.Visible = True
        lblcmMbInt.Visible = True
        btnMC.Visible = True
        lblMc.Visible = True
        txtMcInt.Visible = True
        txtMc.Visible = True
        lblcmMc.Visible = True
        lblcmMcInt.Visible = True
        ' Focus starts on Mmax, the first value the save handler checks.
        txtMmax.Focus()

        btnCalculaCb.Visible = False

    End Sub

    ''' <summary>
    ''' When CalculaCb is false, the moment checks are skipped and Cb is taken straight from txtCb.
    ''' </summary>
    Private Sub btnGuardaCb_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardaCb.Click
        btnCalculaCb.Visible = False
        lblLetreroCb.Visible = False

        If CalculaCb Then
            ' Each moment must be entered, with zero typed explicitly, before Cb is computed. Each
            ' text is checked to be numeric before conversion.
            If Not IsNumeric(txtMmax.Text) Then
                MsgBox("Anota primero el valor de Mmax en Ton-m")
                Exit Sub
            End If
            ' Max is stored before MA is checked, so a later failed check leaves some moment
            ' fields updated.
            Max = CDbl(txtMmax.Text)
            If Not IsNumeric(txtMa.Text) Then
                MsgBox("Anota el valor de MA en Ton-m, si el valor es cero, anota a el cero")
                txtMa.Focus()
                Exit Sub
            End If
            Ma = CDbl(txtMa.Text)
            If Not IsNumeric(txtMb.Text) Then
                MsgBox("Anota el valor de MB en Ton-m, si el valor es cero, anota a el cero")
                txtMb.Focus()
                Exit Sub
            End If
            Mb = CDbl(txtMb.Text)
            If Not IsNumeric(txtMc.Text) Then
                MsgBox("Anota el valor de MC en Ton-m, si el valor es cero, anota a el cero")
                txtMc.Focus()
                Exit Sub
            End If
            Mc = CDbl(txtMc.Text)
            If Not IsNumeric(txtLb.Text) Then
                MsgBox("Anota el valor de Lb en cm, si el valor es cero, anota a el cero")
                txtLb.Focus()
                Exit Sub
            End If
            ' Lbb is read only in the computed-Cb path; with a typed Cb it keeps its earlier
            ' value.
            Lbb = CDbl(txtLb.Text)
            ' Cb = 12.5·|Mmax| / (2.5·|Mmax| + 3·|MA| + 4·|MB| + 3·|MC|). Units cancel, so Ton-m inputs give
            ' a plain factor. With all four moments equal the result is 12.5/12.5 = 1.00. If all
            ' four are zero, the Double division gives NaN instead of raising an error.
            Cbb = (12.5 * Math.Abs(Max)) / (2.5 * Math.Abs(Max) + 3 * Math.Abs(Ma) + 4 * Math.Abs(Mb) + 3 * Math.Abs(Mc))
            ' The computed value is written as text with two decimals.
            txtCb.Text = Format(Cbb, "##,##0.00")
        End If

        ' This check covers both paths: after a computation it re-reads the rounded text, and
        ' otherwise it takes the user's own entry.
        If Not IsNumeric(txtCb.Text) Then
            MsgBox("Anota el valor de Cb")
            txtCb.Focus()
            Exit Sub
        End If
        ' Cbb is re-read from the text, so it ends up rounded. For example, moments 10, 5, 10, 5
        ' give 125/95 = 1.3158, shown as 1.32, and Cbb becomes 1.32.
        Cbb = CDbl(txtCb.Text)

        lblEscogePerfil.Text = "Escoge un perfil de la tabla"
        ' The grid is enabled only after a valid Cb is stored, so a row click always follows a
        ' saved Cb.
        gridTabla.Enabled = True


    End Sub


End Class

' Works out the tension resistance of an IR section: the user types connection data, picks a
' section row from a grid, then asks for the result. Loading the form fills the grid's table. The
' save button checks the text boxes that the values of Donde and Conector call for and stores them
' in shared variables, then enables the grid. A grid click builds Perfil and the material values
' and shows the resistance button. That button passes all of these variables to
' TensionAISC_IR.Tension and opens a result form chosen by Donde, so the code expects the steps in
' that order.
Partial Public Class frmDatosIRTension
    Inherits System.Windows.Forms.Form

    Private Sub btnResistenciaTension_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResistenciaTension.Click
        Tension = New TensionAISC_IR
        ' The call gets every stored input plus RtFluencia, RtFractura and Rtension in one fixed
        ' argument order. The result form is only created after this call returns.
        Tension.Tension(Donde, Conector, ww, ee, Perfil, Dtt, naa, nhh, Ann, Anee, g11, L11, d11, Dhh, App, Aaa, XT, U11, U22, UU, RtFluencia, RtFractura, Rtension)

        ' A Donde value other than these three cases runs the calculation but opens no result
        ' form.
        Select Case Donde
            Case "Alma"

                If Conector = "Tornillo" Then
                    FormaIRTension = New frmAnEfectivaIRAlmaAtornillada()
                    FormaIRTension.Show()


                ElseIf Especificacion = "AISC" Then
                    FormaIRAlmaAISC = New frmAlmaSoldadaAISC2016
                    FormaIRAlmaAISC.Show()
                Else
                    FormaIRSoldada = New frmIRAlmaSoldada()
                    FormaIRSoldada.Show()
                End If

            Case "Patin"
                FormaIRPatin = New frmAnIRPatinAtornillado
                FormaIRPatin.Show()

            Case "Todo"
                FormaIRTodo = New frmAnTodoAtornillado
                FormaIRTodo.Show()

        End Select
    End Sub

    Private Sub gridTabla_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridTabla.CellClick
        ' Only the row index is used to read the section. Every property comes from that row by
        ' fixed column position.
        Dim r As Integer = gridTabla.CurrentCellAddress.Y  'renglon
        Dim s As Integer = gridTabla.CurrentCellAddress.X  'columna

        ' A fresh Seccion is made on each click, so no value from an earlier row carries over into
        ' Perfil.
        Perfil = New Seccion
        With Perfil
            .Forma = "IR"
            ' Fy and Fu are reset to these kg/cm2 values on every pick. The label text shows the
            ' same values in MPa.
            Fu = 4570
            Fy = 3515
            lblAcero.Text = "Acero A-992     A-572 Gr 50"
            lblFy.Text = "Fy = 3,515 kg/cm2   (345 MPa)"
            lblFu.Text = "Fu = 4,570 kg/cm2   (450 MPa)"
            lblZx1.Text = "Zx"
            lblZx2.Text = "cm3"
            lblSx1.Text = "Sx"
            lblSx2.Text = "cm3"
            lblrx1.Text = "rx"
            lblrx2.Text = "cm"
            lblIy1.Text = "Iy"
            lblIy2.Text = "cm4"
            lblZy1.Text = "Zy"
            lblZy2.Text = "cm3"
            lblSy1.Text = "Sy"
            lblSy2.Text = "cm3"
            lblry1.Text = "ry"
            lblry2.Text = "cm"
            lblCa1.Text = "Ca"
            lblCa2.Text = "cm6"

            ' The y-axis, warping and torsion labels are made visible on every pick, whatever
            ' their earlier state.
            lblIy1.Visible = True
            lblIy2.Visible = True
            lblIy.Visible = True
            lblZy1.Visible = True
            lblZy2.Visible = True
            lblZy.Visible = True
            lblSy1.Visible = True
            lblSy2.Visible = True
            lblSy.Visible = True
            lblry1.Visible = True
            lblry2.Visible = True
            lblry.Visible = True
            lblCa.Visible = True
            lblCa1.Visible = True
            lblCa2.Visible = True
            lblJ.Visible = True
            lblJ1.Visible = True
            lblJ2.Visible = True


            ' Cells 9 and 10 are never read. Changing the grid's column order would silently fill
            ' the wrong properties.
            .ID = gridTabla.Rows(r).Cells(0).Value
            .Nombre = gridTabla.Rows(r).Cells(1).Value
            lblNombre.Text = .Nombre

            .Area = gridTabla.Rows(r).Cells(2).Value
            lblArea.Text = Format(.Area, "##,##0.00")

            .d = gridTabla.Rows(r).Cells(3).Value
            .h = gridTabla.Rows(r).Cells(4).Value
            .ta = gridTabla.Rows(r).Cells(5).Value
            .b = gridTabla.Rows(r).Cells(6).Value
            .tp = gridTabla.Rows(r).Cells(7).Value
            .kdis = gridTabla.Rows(r).Cells(8).Value
            .Peso = gridTabla.Rows(r).Cells(11).Value
            lblPeso.Text = Format(.Peso, "##,##0.00")
            .LamP = gridTabla.Rows(r).Cells(12).Value
            .LamA = gridTabla.Rows(r).Cells(13).Value

            ' ho is the depth minus one flange thickness. For example, d = 30 and tp = 1.5 give ho
            ' = 28.5.
            .ho = .d - .tp

            .Ix = gridTabla.Rows(r).Cells(14).Value
            ' Area, weight and lengths are shown with two decimals, while inertias, moduli, J and
            ' Ca are rounded to whole numbers.
            lblIx.Text = Format(.Ix, "##,##0")
            .Zx = gridTabla.Rows(r).Cells(15).Value
            lblZx.Text = Format(.Zx, "##,##0")
            .Sx = gridTabla.Rows(r).Cells(16).Value
            lblSx.Text = Format(.Sx, "##,##0")
            .rx = gridTabla.Rows(r).Cells(17).Value
            lblrx.Text = Format(.rx, "##,##0.00")
            .Iy = gridTabla.Rows(r).Cells(18).Value
            lblIy.Text = Format(.Iy, "##,##0")
            .Zy = gridTabla.Rows(r).Cells(19).Value
            lblZy.Text = Format(.Zy, "##,##0")
            .Sy = gridTabla.Rows(r).Cells(20).Value
            lblSy.Text = Format(.Sy, "##,##0")
            .ry = gridTabla.Rows(r).Cells(21).Value
            lblry.Text = Format(.ry, "##,##0.00")
            .J = gridTabla.Rows(r).Cells(22).Value
            lblJ.Text = Format(.J, "##,##0")
            .Ca = gridTabla.Rows(r).Cells(23).Value
            lblCa.Text = Format(.Ca, "##,##0")

            lblb.Text = Format(.b, "##,##0.00")
            lbltp.Text = Format(.tp, "##,##0.00")
            lbld.Text = Format(.d, "##,##0.00")
            lblta.Text = Format(.ta, "##,##0.00")
        End With
        ' The result groups and the resistance button only appear once Perfil holds a chosen
        ' section.
        grbSeccion.Visible = True
        grbMedidas.Visible = True

        btnResistenciaTension.Visible = True

    End Sub
    Private Sub frmDatosIRTension_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The IR table must be filled before the grid can show rows to click.
        Me.IRTableAdapter.Fill(Me.IRDataSet1.IR)

        pbxEjemplo.Visible = True

    End Sub

    ''' <summary>
    ''' Empty boxes and text that is not a number are rejected before the text is converted to the
    ''' variable. The same text boxes mean different things for bolts and for welds.
    ''' </summary>
    Private Sub btnGuardaDatos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardaDatos.Click
        Select Case Donde
            Case "Alma"
                Select Case Conector
                    Case "Tornillo"
                        ' Each check stops the whole save at the first box that is empty or not
                        ' numeric and puts the cursor in that box. Values stored before the
                        ' failing box stay changed.
                        If Not IsNumeric(txtDt.Text) Then
                            MsgBox("Anota el diámetro del tornillo")
                            txtDt.Focus()
                            Exit Sub
                        End If
                        ' The text is converted implicitly, which is only reached after IsNumeric
                        ' has accepted it.
                        Dtt = txtDt.Text
                        ' 2 / 10 is floating division, so the hole diameter is the bolt diameter
                        ' plus 0.2. For example, Dtt = 1.9 gives Dhh = 2.1.
                        Dhh = Dtt + 2 / 10
                        If Not IsNumeric(txtg1.Text) Then
                            MsgBox("Anota el gramil g1")
                            txtg1.Focus()
                            Exit Sub
                        End If
                        g11 = txtg1.Text
                        If Not IsNumeric(txtna.Text) Then
                            MsgBox("Anota el número de tornillos en la linea de falla vertical")
                            txtna.Focus()
                            Exit Sub
                        End If
                        naa = txtna.Text 'Número de tornillos
                        If Not IsNumeric(txtnh.Text) Then
                            MsgBox("Anota el número de lineas de falla verticales")
                            txtnh.Focus()
                            Exit Sub
                        End If
                        nhh = txtnh.Text 'Número de lineas de falla
                        If Not IsNumeric(txtL.Text) Then
                            MsgBox("Anota la longitud entre tornillas extremos")
                            txtL.Focus()
                            Exit Sub
                        End If
                        L11 = txtL.Text
                    ' For welds, txtDt holds the plate thickness (stored in ee) and txtg1 holds
                    ' the plate width (stored in ww). The bolt variables keep whatever they held
                    ' before.
                    Case "Soldadura"
                        If Not IsNumeric(txtDt.Text) Then
                            MsgBox("Anota el espesor de la placa")
                            txtDt.Focus()
                            Exit Sub
                        End If
                        ee = txtDt.Text ' espesor de la placa
                        If Not IsNumeric(txtg1.Text) Then
                            MsgBox("Anota el ancho de la placa")
                            txtg1.Focus()
                            Exit Sub
                        End If
                        ww = txtg1.Text 'ancho de la placa
                        If Not IsNumeric(txtL.Text) Then
                            MsgBox("Anota la longitud de la soldadura")
                            txtL.Focus()
                            Exit Sub
                        End If
                        L11 = txtL.Text
                End Select
            ' For the flange, a bolt diameter is required whatever Conector holds. Only the
            ' message for a missing length depends on it.
            Case "Patin"
                If Not IsNumeric(txtDt.Text) Then
                    MsgBox("Anota el diámetro del tornillo")
                    txtDt.Focus()
                    Exit Sub
                End If
                Dtt = txtDt.Text
                Dhh = Dtt + 2 / 10
                If Not IsNumeric(txtnh.Text) Then
                    MsgBox("Anota el número de lineas de falla verticales")
                    txtnh.Focus()
                    Exit Sub
                End If
                nhh = txtnh.Text 'Número de lineas de falla
                If Not IsNumeric(txtL.Text) Then
                    If Conector = "Tornillo" Then
                        MsgBox("Anota la longitud entre tornillas extremos")
                        txtL.Focus()
                        Exit Sub
                    Else
                        MsgBox("Anota la longitud de soldadura")
                        txtL.Focus()
                        Exit Sub
                    End If

                End If
                ' L11 is only reached when txtL is numeric, because both branches above exit
                ' otherwise.
                L11 = txtL.Text

            ' For the whole section, only the bolt diameter and the bolt count are read. g11, nhh
            ' and L11 are left as they were.
            Case "Todo"
                If Not IsNumeric(txtDt.Text) Then
                    MsgBox("Anota el diámetro del tornillo")
                    txtDt.Focus()
                    Exit Sub
                End If
                Dtt = txtDt.Text
                Dhh = Dtt + 2 / 10
                If Not IsNumeric(txtna.Text) Then
                    MsgBox("Anota el número de tornillos en la linea de falla vertical")
                    txtna.Focus()
                    Exit Sub
                End If
                naa = txtna.Text 'Número de tornillos
        End Select
        ' The grid is enabled only when every check for the current case has passed. An invalid
        ' box exits earlier, so no section can be picked yet.
        lblEscogePerfil.Visible = True
        gridTabla.Enabled = True

    End Sub
    Private Sub btnEscogePerfil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only enables the grid. Nothing is checked or stored.
        gridTabla.Enabled = True
    End Sub

End Class

''' <summary>
''' Collects the plate sizes of a three-plate section (Forma "3PL"), classifies its flange and web,
''' and then runs a shear-strength calculation whose results open in a separate form. The user works
''' through the steps in order: pick a steel grade, which sets Fy and Fu; pick a specification;
''' choose with or without stiffeners, saving a when they are used; type the dimensions; compute
''' properties; then compute resistance. State passes between handlers through variables not
''' declared in this class, mainly Perfil, Atiesa, att, Aalma, ahh, Especificacion and the Vn/Vr
''' results. The resistance handler reads Perfil, Aalma and ahh as the properties handler last left
''' them, so it must run after that handler.
''' </summary>
Public Class frmDatos3PLCortante
    Private Mmax As Double
    Private MA As Double
    Private MB As Double
    Private MC As Double
    Private Mpp As Double
    Private TipoSeccion As String
    Private CalculaCb As Boolean


    ''' <summary>
    ''' Branches on ModuloGuiaEstudiantil.Especificacion. "AISC" uses AISC_2016Cortante with
    ''' frmIRCortante2016, and any other value uses AISCCortanteIR with frmIRCortanteNTC. Both
    ''' branches then repeat the same slenderness classification and display steps.
    ''' </summary>
    Private Sub btnCalculaResistencia_Click(sender As Object, e As EventArgs) Handles btnCalculaResistencia.Click

        If ModuloGuiaEstudiantil.Especificacion = "AISC" Then

            CortanteAISC = New AISC_2016Cortante
            ' Results are zeroed before each run, so a value the calculator leaves unset shows as
            ' 0 rather than a figure left over from an earlier section.
            VnCon = 0
            VnSin = 0
            VnT = 0
            VrCon = 0
            VrSin = 0
            VrT = 0
            Cvv = 0
            Cv11 = 0
            Cv22 = 0
            kvv = 0
            CampoT = False

            ' The code below reads kvv after this call, so ht137 and ht11 depend on whatever value
            ' the call leaves there.
            CortanteAISC.Cortante(Perfil, Atiesa, att, VnCon, VnSin, VnT, VrCon, VrSin, VrT, CampoT, Cv11, Cv22, kvv)

            FormaIRCortante = New frmIRCortante2016
            ' Locking both stiffener options once results exist keeps Atiesa, which chose the
            ' calculation path and the group shown, from changing under the open result form.
            rbtnCon.Enabled = False
            rbtnSin.Enabled = False

            With Perfil
                FormaIRCortante.lblNombre.Text = .Nombre
                FormaIRCortante.lblAtotal3PL.Text = Format(.Area, "##,##0.00")
                FormaIRCortante.lblAreaAlma3PL.Text = Format(Aalma, "##,##0.00")
                FormaIRCortante.lblht3PL.Text = Format(.LamA, "##,##0.00")
                FormaIRCortante.lblah3PL.Text = Format(ahh, "##,##0.00")
                FormaIRCortante.txta.Text = Format(att, "##,##0.00")
                FormaIRCortante.txta.Text = Format(att, "##,##0.00")
                FormaIRCortante.txth3P.Text = Format(.h, "##,##0.00")

                ' The limits are recomputed here from ModuloGuiaEstudiantil.Perfil.Fy. With Fy =
                ' 2530 the square root of 2040000 / 2530 is about 28.40, giving LamPp 10.79, LamrP
                ' 26.98, Lampa 106.77 and Lamra 161.86.
                LamPp = 0.38 * Math.Sqrt(2040000 / ModuloGuiaEstudiantil.Perfil.Fy)
                LamrP = 0.95 * Math.Sqrt(2040000 / ModuloGuiaEstudiantil.Perfil.Fy)
                Lampa = 3.76 * Math.Sqrt(2040000 / ModuloGuiaEstudiantil.Perfil.Fy)
                Lamra = 5.7 * Math.Sqrt(2040000 / ModuloGuiaEstudiantil.Perfil.Fy)

                'Define si el patìn es Compacto o no, o si es Esbelto
                If .LamP > LamrP Then

                    ' The highest limit is tested first, so with the A36 limits a flange ratio of
                    ' 30 lands in 4 and never reaches the LamPp test. A ratio of 15 gives 3, and 8
                    ' gives 2.
                    TipoPatin = 4

                ElseIf .LamP > LamPp Then

                    TipoPatin = 3

                Else

                    TipoPatin = 2

                End If

                'Define si el alma es Compacta o no o si es Esbelta
                If .LamA > Lamra Then

                    ' The web uses the same scheme. With Fy = 2530, LamA = 120 exceeds Lampa
                    ' 106.77 but not Lamra 161.86, so TipoAlma is 3.
                    TipoAlma = 4

                ElseIf .LamA > Lampa Then

                    TipoAlma = 3

                Else

                    TipoAlma = 2


                End If

            End With

            ' In this handler the codes always become words, unlike btnCalculaPropiedades, which
            ' writes the bare number when Especificacion is "RCDF".
            Select Case TipoAlma
                Case 1, 2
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

            ' ah260 is (260 / LamA) squared. For LamA = 130 this is 2 squared, which is 4.
            ah260 = ((260 / Perfil.LamA) ^ 2)

            ' ht137 and ht11 scale with kvv from the calculator, so if kvv is still 0 they come
            ' out 0. ht224 and ht246 use only Fy: for Fy = 2530 they are about 63.61 and 69.85.
            ht137 = 1.37 * Math.Sqrt(kvv * 2040000 / Perfil.Fy)
            ht224 = 2.24 * Math.Sqrt(2040000 / Perfil.Fy)
            ht11 = 1.1 * Math.Sqrt(kvv * 2040000 / Perfil.Fy)
            ht246 = 2.46 * Math.Sqrt(2040000 / Perfil.Fy)


            'Exporta datos
            If Atiesa = False Then

                ' Without stiffeners the IR group is filled with plate sizes and web area. The
                ' other branch fills the stiffener group, which also carries att and ahh.
                FormaIRCortante.grbSeccionIR.Visible = True

                With FormaIRCortante

                    .lblNombreIR.Text = Perfil.Nombre
                    .txtb.Text = Format(Perfil.b, "##,##0.00")
                    .txttp.Text = Format(Perfil.tp, "##,##0.00")
                    .txtd.Text = Format(Perfil.d, "##,##0.00")
                    .txtta.Text = Format(Perfil.ta, "##,##0.00")
                    .txthIR.Text = Format(Perfil.h, "##,##0.00")
                    .lblAreaIR.Text = Format(Perfil.Area, "##,##0.00")
                    .lblAreaAlmaIR.Text = Format(Aalma, "##,##0.00")
                    .lblhtaIR.Text = Format(Perfil.LamA, "##,##0.00")

                End With

            Else

                FormaIRCortante.grbSeccionAtiesadores.Visible = True
                With FormaIRCortante
                    .lblNombre.Text = Perfil.Nombre
                    .lblAtotal3PL.Text = Format(Perfil.Area, "##,##0.00")
                    .lblAreaAlma3PL.Text = Format(Aalma, "##,##0.00")
                    .txta.Text = Format(att, "##,##0.00")
                    .txth3P.Text = Format(Perfil.h, "##,##0.00")
                    .lblah3PL.Text = Format(ahh, "##,##0.00")
                    .lblht3PL.Text = Format(Perfil.LamA, "##,##0.00")
                    .txtb3PL.Text = Format(Perfil.b, "##,##0.00")
                    .txttp3PL.Text = Format(Perfil.tp, "##,##0.00")
                    .txtd3PL.Text = Format(Perfil.d, "##,##0.00")
                    .txth3PL.Text = Format(Perfil.h, "##,##0.00")
                    .txtta3PL.Text = Format(Perfil.ta, "##,##0.00")

                End With

            End If

            ' Show is not modal, so this handler returns at once and the result form stays open
            ' beside this one.
            FormaIRCortante.Show()

        Else


            ' This is the same reset as in the AISC branch. Cv11 and Cv22 are not cleared here
            ' because this calculator's call takes a single Cvv instead.
            VnCon = 0
            VnSin = 0
            VnT = 0

            VrCon = 0
            VrSin = 0
            VrT = 0


            Cvv = 0

            kvv = 0
            CampoT = False

            CortanteNTC = New AISCCortanteIR
            ' This call takes twelve arguments rather than thirteen, because one Cvv replaces the
            ' Cv11 and Cv22 pair passed to AISC_2016Cortante.
            CortanteNTC.Cortante(Perfil, Atiesa, att, VnCon, VnSin, VnT, VrCon, VrSin, VrT, CampoT, Cvv, kvv)

            rbtnCon.Enabled = False
            rbtnSin.Enabled = False
            FormaIRCortanteNTC = New frmIRCortanteNTC
            With Perfil

                FormaIRCortanteNTC.lblNombre.Text = .Nombre
                FormaIRCortanteNTC.lblAtotal3PL.Text = Format(.Area, "##,##0.00")
                FormaIRCortanteNTC.lblAreaAlma3PL.Text = Format(Aalma, "##,##0.00")
                FormaIRCortanteNTC.lblht3PL.Text = Format(.LamA, "##,##0.00")
                FormaIRCortanteNTC.lblah3PL.Text = Format(ahh, "##,##0.00")
                FormaIRCortanteNTC.txta.Text = Format(att, "##,##0.00")
                FormaIRCortanteNTC.txta.Text = Format(att, "##,##0.00")
                FormaIRCortanteNTC.txth3P.Text = Format(.h, "##,##0.00")


                ' These are the same limits and tests as in the AISC branch, so the flange and web
                ' codes do not depend on the specification chosen.
                LamPp = 0.38 * Math.Sqrt(2040000 / ModuloGuiaEstudiantil.Perfil.Fy)
                LamrP = 0.95 * Math.Sqrt(2040000 / ModuloGuiaEstudiantil.Perfil.Fy)
                Lampa = 3.76 * Math.Sqrt(2040000 / ModuloGuiaEstudiantil.Perfil.Fy)
                Lamra = 5.7 * Math.Sqrt(2040000 / ModuloGuiaEstudiantil.Perfil.Fy)

                'Define si el patìn es Compacto o no, o si es Esbelto
                If .LamP > LamrP Then

                    TipoPatin = 4

                ElseIf .LamP > LamPp Then

                    TipoPatin = 3

                Else

                    TipoPatin = 2

                End If

                'Define si el alma es Compacta o no o si es Esbelta
                If .LamA > Lamra Then

                    TipoAlma = 4

                ElseIf .LamA > Lampa Then

                    TipoAlma = 3

                Else

                    TipoAlma = 2


                End If

            End With

            Select Case TipoAlma
                Case 1, 2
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

            ' These are the same derived values as in the AISC branch, here using kvv as left by
            ' AISCCortanteIR.
            ah260 = ((260 / Perfil.LamA) ^ 2)

            ht137 = 1.37 * Math.Sqrt(kvv * 2040000 / Perfil.Fy)
            ht224 = 2.24 * Math.Sqrt(2040000 / Perfil.Fy)
            ht11 = 1.1 * Math.Sqrt(kvv * 2040000 / Perfil.Fy)
            ht246 = 2.46 * Math.Sqrt(2040000 / Perfil.Fy)

            If Atiesa = False Then

                FormaIRCortanteNTC.grbSeccionIR.Visible = True

                'Exporta datos
                With FormaIRCortanteNTC
                    .lblNombreIR.Text = Perfil.Nombre
                    .txtb.Text = Format(Perfil.b, "##,##0.00")
                    .txttp.Text = Format(Perfil.tp, "##,##0.00")
                    .txtd.Text = Format(Perfil.d, "##,##0.00")
                    .txtta.Text = Format(Perfil.ta, "##,##0.00")
                    .txthIR.Text = Format(Perfil.h, "##,##0.00")
                    .lblAreaIR.Text = Format(Perfil.Area, "##,##0.00")
                    .lblAreaAlmaIR.Text = Format(Aalma, "##,##0.00")
                    .lblhtaIR.Text = Format(Perfil.LamA, "##,##0.00")

                End With

            Else

                With FormaIRCortanteNTC
                    .lblNombre.Text = Perfil.Nombre
                    .lblAtotal3PL.Text = Format(Perfil.Area, "##,##0.00")
                    .lblAreaAlma3PL.Text = Format(Aalma, "##,##0.00")
                    .txta.Text = Format(att, "##,##0.00")
                    .txth3P.Text = Format(Perfil.h, "##,##0.00")
                    .lblah3PL.Text = Format(ahh, "##,##0.00")
                    .lblht3PL.Text = Format(Perfil.LamA, "##,##0.00")
                    .txtb3PL.Text = Format(Perfil.b, "##,##0.00")
                    .txttp3PL.Text = Format(Perfil.tp, "##,##0.00")
                    .txtd3PL.Text = Format(Perfil.d, "##,##0.00")
                    .txth3PL.Text = Format(Perfil.h, "##,##0.00")
                    .txtta3PL.Text = Format(Perfil.ta, "##,##0.00")

                End With


                ' Unlike the AISC branch, this group is made visible after its fields are filled;
                ' the order does not change the values shown.
                FormaIRCortanteNTC.grbSeccionAtiesadores.Visible = True

            End If

            FormaIRCortanteNTC.Show()

        End If
    End Sub


    ''' <summary>
    ''' Builds a new Perfil on every click, so no property from an earlier section survives. Fy and
    ''' Fu are copied from the grade buttons at this point, so changing the grade afterwards needs
    ''' another click here.
    ''' </summary>
    Private Sub btnCalculaPropiedades_Click(sender As Object, e As EventArgs) Handles btnCalculaPropiedades.Click

        Perfil = New Seccion
        Perfil.Forma = "3PL"

        Perfil.Fu = Fu

        Perfil.Fy = Fy

        Propiedades = New PropiedadesIR

        ' An empty box, or text that is not a number, is caught here. What can be typed is limited by the KeyPress handlers.
        If Not IsNumeric(txtb.Text) Then
            ' Fields are read in the order b, tp, d, ta, and the first bad one stops the handler.
            ' That leaves Perfil partly filled and the section groups not yet shown.
            MsgBox("Anota el valor de bp en cm")
            txtb.Focus()
            Exit Sub
        Else
            Perfil.b = CDbl(txtb.Text)
        End If

        If Not IsNumeric(txttp.Text) Then
            MsgBox("Anota el valor de tp en cm")
            txttp.Focus()
            Exit Sub
        Else
            Perfil.tp = CDbl(txttp.Text)
        End If

        If Not IsNumeric(txtd.Text) Then
            MsgBox("Anota el valor de d en cm")
            txtd.Focus()
            Exit Sub
        Else
            Perfil.d = CDbl(txtd.Text)
        End If

        If Not IsNumeric(txtta.Text) Then
            MsgBox("Anota el valor de ta en cm")
            txtta.Focus()
            Exit Sub
        Else
            Perfil.ta = CDbl(txtta.Text)
        End If

        'Calcula propiedaes del perfil

        Propiedades.Propiedades(Perfil.b, Perfil.tp, Perfil.d, Perfil.ta, Perfil.Area, Perfil.Peso, Perfil.h, Perfil.ho, Perfil.Ix, Perfil.Zx, Perfil.Sx, Perfil.rx, Perfil.Iy, Perfil.Zy, Perfil.Sy, Perfil.ry, Perfil.J, Perfil.Ca, Perfil.LamP, Perfil.LamA, Perfil.Nombre)

        'Calcula Lamdas límite para alma y patines
        LamPp = 0.38 * Math.Sqrt(2040000 / Perfil.Fy)
        LamrP = 0.95 * Math.Sqrt(2040000 / Perfil.Fy)
        Lampa = 3.76 * Math.Sqrt(2040000 / Perfil.Fy)
        Lamra = 5.7 * Math.Sqrt(2040000 / Perfil.Fy)


        ' Aalma is web height times web thickness: h = 50 and ta = 0.8 give 40. The resistance
        ' handler reads both Aalma and ahh from here.
        With Perfil
            'Declar Área del Alma
            Aalma = .h * .ta

            ' ahh is att / h. Without stiffeners att is 0, so ahh is 0; with a = 150 and h = 50 it
            ' is 3.
            ahh = att / .h


            'Despliega datos de la Sección
            lblAtotal.Text = Format((.Area), "##,##0.00")
            lblAreaAlma.Text = Format((Aalma), "##,##0.00")
            lblht.Text = Format((.LamA), "##,##0.00")

            lblNombre.Text = .Nombre
            lblAreaAlma.Text = Format((Aalma), "##,##0.00")

            'Define si el patìn es Compacto o no, o si es Esbelto
            If .LamP > LamrP Then

                ' As in the resistance handler, the LamrP test comes first, so only ratios at or
                ' below LamPp reach code 2.
                TipoPatin = 4

            ElseIf .LamP > LamPp Then

                TipoPatin = 3

            Else

                TipoPatin = 2

            End If

            'Define si el alma es Compacta o no o si es Esbelta
            If .LamA > Lamra Then

                TipoAlma = 4

            ElseIf .LamA > Lampa Then

                TipoAlma = 3

            Else

                TipoAlma = 2

            End If

        End With


        ' The groups are shown before the h / ta check, so a section rejected by that check still
        ' displays its computed properties.
        grbSeccion.Visible = True
        grbMedidas.Visible = True


        ' Only unstiffened webs are capped at h / ta = 260, and a stiffened web of any ratio
        ' passes. Returning here skips the lines below that show btnCalculaResistencia.
        If Atiesa = False And Perfil.LamA > 260 Then
            MsgBox("En vigas sin atiesadores, la relación h / ta no debe ser mayor de 260, aumenta el espesor del alma")
            txta.Focus()

            Exit Sub
        End If

        CortanteNTC = New AISCCortanteIR


        grbSeccion.Visible = True
        btnCalculaResistencia.Visible = True

        ' With Especificacion "RCDF" the box receives the bare code instead of a word: 1 for codes
        ' 1 and 2, then 3 or 4. The Integer becomes its text form on assignment.
        Select Case TipoAlma
            Case 1, 2
                If Especificacion = "RCDF" Then
                    txtTipoAlma.Text = 1
                Else
                    txtTipoAlma.Text = "Compacta"
                End If
            Case 3
                If Especificacion = "RCDF" Then
                    txtTipoAlma.Text = 3
                Else
                    txtTipoAlma.Text = "No Compacta"
                End If
            Case 4
                If Especificacion = "RCDF" Then
                    txtTipoAlma.Text = 4
                Else
                    txtTipoAlma.Text = "Esbelta"
                End If
        End Select

        ' Under RCDF the flange codes 2, 3 and 4 are written as they are. None of the tests above
        ' yields 1.
        Select Case TipoPatin
            Case 1
                If Especificacion = "RCDF" Then
                    txtTipoPatin.Text = 1
                Else
                    txtTipoAlma.Text = "Compacto"
                End If
            Case 2
                If Especificacion = "RCDF" Then
                    txtTipoPatin.Text = 2
                Else
                    txtTipoPatin.Text = "Compacto"
                End If
            Case 3
                If Especificacion = "RCDF" Then
                    txtTipoPatin.Text = 3
                Else
                    txtTipoPatin.Text = "No Compacto"
                End If
            Case 4
                If Especificacion = "RCDF" Then
                    txtTipoPatin.Text = 4
                Else
                    txtTipoPatin.Text = "Esbelto"
                End If
        End Select

        btnCalculaResistencia.Visible = True

        lblTipoAlma.Visible = True
        txtTipoAlma.Visible = True
        lblTipoPatin.Visible = True
        txtTipoPatin.Visible = True

        txtTipoAlma.Visible = True
        txtTipoPatin.Visible = True

    End Sub

    ''' <summary>
    ''' Puts the cursor in the first dimension box and zeroes att, so ahh works out to 0 until a
    ''' value for a is saved.
    ''' </summary>
    Private Sub frmDatos3PLCortante_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        txtb.Select()
        CalculaCb = False

        att = 0

    End Sub

    ''' <summary>
    ''' With stiffeners, the dimension inputs appear only after "a" is saved here. Text that is not
    ''' a number is rejected and att keeps its last value.
    ''' </summary>
    Private Sub btnGuardaa_Click(sender As Object, e As EventArgs) Handles btnGuardaa.Click
        If Not IsNumeric(txta.Text) Then
            MsgBox("Anota el valor de a en cm y aprieta el botón Guarda a")
            txta.Focus()
            Exit Sub
        Else
            att = CDbl(txta.Text)

        End If


        lblDimensiones.Visible = True
        grbMedidas.Visible = True
        btnCalculaPropiedades.Visible = True

        txtb.Focus()

    End Sub


    ''' <summary>
    ''' Only reveals the resistance button; no property is recomputed.
    ''' </summary>
    Private Sub btnGuardaPropiedades_Click(sender As Object, e As EventArgs)

        btnCalculaResistencia.Visible = True

    End Sub

    ''' <summary>
    ''' Choosing no stiffeners skips the a step: the a inputs are hidden, the dimension inputs are
    ''' shown, and att is reset to 0 so an a typed earlier does not carry into ahh.
    ''' </summary>
    Private Sub rbtnSin_CheckedChanged(sender As Object, e As EventArgs) Handles rbtnSin.CheckedChanged

        If rbtnSin.Checked = True Then

            Atiesa = False
            lblAnotaa.Visible = False
            lbla.Visible = False
            txta.Visible = False
            lblcma.Visible = False
            btnGuardaa.Visible = False


            lblDimensiones.Visible = True
            grbMedidas.Visible = True
            btnCalculaPropiedades.Visible = True

            btnGuardaa.Visible = False
            att = 0
            txtb.Focus()

        End If

    End Sub

    ''' <summary>
    ''' Choosing stiffeners hides the dimension inputs until btnGuardaa accepts a number for a, so
    ''' the dimensions are normally entered after a.
    ''' </summary>
    Private Sub rbtnCon_CheckedChanged(sender As Object, e As EventArgs) Handles rbtnCon.CheckedChanged

        If rbtnCon.Checked = True Then
            Atiesa = True
            lblAnotaa.Visible = True
            lbla.Visible = True
            txta.Visible = True
            lblcma.Visible = True
            btnGuardaa.Visible = True
            txta.Focus()
            lblDimensiones.Visible = False
            grbMedidas.Visible = False


        End If

    End Sub


    ''' <summary>
    ''' Accepts digits (48 to 57), the point (46), the comma (44) and Backspace (8). 47, the slash,
    ''' lies inside that range and is excluded explicitly. Any other key shows a message, empties
    ''' the whole box and is swallowed through e.Handled.
    ''' </summary>
    Private Sub txta_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txta.KeyPress

        'Valida que solo se anoten número

        KeyAscii = Asc(e.KeyChar)

        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then
                Exit Sub
            ElseIf KeyAscii = 8 Then
                Exit Sub
            Else

                MsgBox("Anota un número")
                txta.Text = Nothing
                e.Handled = True
            End If

            Exit Sub

        End If
    End Sub

    ''' <summary>
    ''' This is the same filter as for txta, so a stray letter here wipes out the whole ta value
    ''' already typed, not just the key.
    ''' </summary>
    Private Sub txtta_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtta.KeyPress

        'Valida que solo se anoten número

        KeyAscii = Asc(e.KeyChar)

        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then
                Exit Sub
            ElseIf KeyAscii = 8 Then
                Exit Sub
            Else

                MsgBox("Anota un número")
                txtta.Text = Nothing
                e.Handled = True
            End If

            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' This is the same key filter, applied to b.
    ''' </summary>
    Private Sub txtb_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtb.KeyPress

        'Valida que solo se anoten número

        KeyAscii = Asc(e.KeyChar)

        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then
                Exit Sub
            ElseIf KeyAscii = 8 Then
                Exit Sub
            Else

                MsgBox("Anota un número")
                txtb.Text = Nothing
                e.Handled = True
            End If

            Exit Sub

        End If
    End Sub

    ''' <summary>
    ''' This is the same key filter, applied to tp.
    ''' </summary>
    Private Sub txttp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txttp.KeyPress

        'Valida que solo se anoten número

        KeyAscii = Asc(e.KeyChar)

        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then
                Exit Sub
            ElseIf KeyAscii = 8 Then
                Exit Sub
            Else

                MsgBox("Anota un número")
                txttp.Text = Nothing
                e.Handled = True
            End If

            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' This is the same key filter, applied to d.
    ''' </summary>
    Private Sub txtd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtd.KeyPress

        'Valida que solo se anoten número

        KeyAscii = Asc(e.KeyChar)

        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then
                Exit Sub
            ElseIf KeyAscii = 8 Then
                Exit Sub
            Else

                MsgBox("Anota un número")
                txtd.Text = Nothing
                e.Handled = True
            End If

            Exit Sub

        End If
    End Sub

    ''' <summary>
    ''' Fy and Fu here are the form-wide values that btnCalculaPropiedades copies into Perfil. The
    ''' specification buttons appear only after a grade is picked.
    ''' </summary>
    Private Sub rbtnA36_CheckedChanged(sender As Object, e As EventArgs) Handles rbtnA36.CheckedChanged

        If rbtnA36.Checked = True Then

            Fy = 2530
            Fu = 4080
            lblFy.Text = "Fy = 2,530 kg/cm2 (250 MPa)"
            lblFu.Text = "Fu = 4,080 kg/cm2 (400 MPa)"
            lblEscogeEspecificacion.Visible = True
            btnAISC.Visible = True
            btnRCDF.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' With Fy = 3515 the square root of 2040000 / Fy is about 24.09, so every limit shrinks. For
    ''' example, Lamra becomes about 137.3 instead of 161.86.
    ''' </summary>
    Private Sub rbtnA572_CheckedChanged(sender As Object, e As EventArgs) Handles rbtnA572.CheckedChanged


        If rbtnA572.Checked = True Then

            Fy = 3515
            Fu = 4920
            lblFy.Text = "Fy = 3,515 kg/cm2 (345 MPa)"
            lblFu.Text = "Fu = 4,920 kg/cm2 (485 MPa)"
            lblEscogeEspecificacion.Visible = True
            btnAISC.Visible = True
            btnRCDF.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Sets the specification and reveals the stiffener choice; the red button marks the active
    ''' one. btnCalculaPropiedades checks for "RCDF" to decide whether to write numeric codes.
    ''' </summary>
    Private Sub btnRCDF_Click(sender As Object, e As EventArgs) Handles btnRCDF.Click

        Especificacion = "RCDF"
        btnAISC.BackColor = Color.DarkGray
        btnRCDF.BackColor = Color.Red
        grbMedidas.Visible = True
        lblTiene.Visible = True
        rbtnCon.Visible = True
        rbtnSin.Visible = True

    End Sub

    ''' <summary>
    ''' The resistance handler compares ModuloGuiaEstudiantil.Especificacion with "AISC". Any other
    ''' value sends it down the AISCCortanteIR path.
    ''' </summary>
    Private Sub btnAISC_Click(sender As Object, e As EventArgs) Handles btnAISC.Click

        Especificacion = "AISC"
        btnAISC.BackColor = Color.Red
        btnRCDF.BackColor = Color.DarkGray
        grbMedidas.Visible = True
        lblTiene.Visible = True
        rbtnCon.Visible = True
        rbtnSin.Visible = True

    End Sub

End Class

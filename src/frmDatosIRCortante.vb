Partial Public Class frmDatosIRCortante
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shear of the IR web without stiffeners: the calculation for the chosen specification runs
    ''' with Atiesador False and a = 0, and the results form for it opens with the IR section group
    ''' filled. Its last step writes VrSin back into this form.
    ''' </summary>
    Private Sub btnCalculaResistencia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculaResistencia.Click

        ' Límite h / ta que lee el paso a paso
        ht224 = 2.24 * Math.Sqrt(2040000 / Perfil.Fy)

        If Especificacion = "AISC" Then

            CortanteAISC = New AISC_2016Cortante
            CortanteAISC.Cortante(Perfil, False, 0, VnCon, VnSin, VnT, VrCon, VrSin, VrT, CampoT, Cv11, Cv22, kvv)

            FormaIRCortante = New frmIRCortante2016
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
            FormaIRCortante.Show()

        Else

            CortanteNTC = New AISCCortanteIR
            CortanteNTC.Cortante(Perfil, False, 0, VnCon, VnSin, VnT, VrCon, VrSin, VrT, CampoT, Cvv, kvv)

            FormaIRCortanteNTC = New frmIRCortanteNTC
            FormaIRCortanteNTC.grbSeccionIR.Visible = True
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
            FormaIRCortanteNTC.Show()

        End If

    End Sub

    ''' <summary>
    ''' Builds the section from the clicked row. Cell indices follow the grid's column order, as in
    ''' the other IR data forms: 13 is h / tw.
    ''' </summary>
    Private Sub gridTabla_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridTabla.CellClick
        Dim r As Integer = gridTabla.CurrentCellAddress.Y  'renglon

        Perfil = New Seccion
        With Perfil
            .Forma = "IR"
            ' Acero A-992. The results forms read the globals Fy and Fu; the calculation reads
            ' Perfil.Fy.
            Fy = 3515
            Fu = 4570
            .Fy = Fy
            .Fu = Fu

            .Nombre = gridTabla.Rows(r).Cells(1).Value
            .Area = gridTabla.Rows(r).Cells(2).Value
            .d = gridTabla.Rows(r).Cells(3).Value
            .h = gridTabla.Rows(r).Cells(4).Value
            .ta = gridTabla.Rows(r).Cells(5).Value
            .b = gridTabla.Rows(r).Cells(6).Value
            .tp = gridTabla.Rows(r).Cells(7).Value
            .LamP = gridTabla.Rows(r).Cells(12).Value
            .LamA = gridTabla.Rows(r).Cells(13).Value

            'Área del alma, h por ta, como la usa el cálculo
            Aalma = .h * .ta

            lblNombre.Text = .Nombre
            lblAtotal.Text = Format(.Area, "##,##0.00")
            lblAreaAlma.Text = Format(Aalma, "##,##0.00")
            lblht.Text = Format(.LamA, "##,##0.00")
        End With

        grbSeccion.Visible = True
        btnCalculaResistencia.Visible = True

    End Sub

    Private Sub frmDatosIRCortante_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.IRTableAdapter.Fill(Me.IRDataSet4.IR)
    End Sub

    ''' <summary>
    ''' The grid opens once a specification is picked. "RCDF", or none, runs the NTC calculation.
    ''' </summary>
    Private Sub btnRCDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRCDF.Click

        Especificacion = "RCDF"
        btnAISC.BackColor = Color.DarkGray
        btnRCDF.BackColor = Color.Red
        gridTabla.Enabled = True
        lblEscogePerfil.Visible = True

    End Sub

    Private Sub btnAISC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAISC.Click

        Especificacion = "AISC"
        btnAISC.BackColor = Color.Red
        btnRCDF.BackColor = Color.DarkGray
        gridTabla.Enabled = True
        lblEscogePerfil.Visible = True

    End Sub

End Class

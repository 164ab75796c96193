' On load, fills the IR table, sets the shared slenderness limits, shows them as text and picks
' the formula images that match the chosen specification, either AISC or RCDF.
Partial Public Class frmDatosIRFlexion
    Inherits System.Windows.Forms.Form

    Private Sub frmDatosIRFlexion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.IRTableAdapter.Fill(Me.IRDataSet2.IR)

        ' Has to run before the Format calls below, because they read the shared values that this
        ' call sets.
        LimitesEsbeltez()

        ' The pattern gives two decimals with a thousands separator, so 9.1542 shows as "9.15".
        txtLpp.Text = Format(LamdaP2, "##,##0.00")
        txtLrp.Text = Format(LamdaP3, "##,##0.00")
        txtLpa.Text = Format(LamdaA2, "##,##0.00")
        txtLra.Text = Format(LamdaA3, "##,##0.00")

        ' For any other specification, the images and txtLp1 keep whatever they already held.
        If Especificacion = "AISC" Then
            pbxLampp.Image = pbxLpp.Image
            pbxLamrp.Image = pbxLrp.Image
            pbxLampa.Image = pbxLpa.Image
            pbxLamra.Image = pbxLra.Image

        ElseIf Especificacion = "RCDF" Then
            ' Only RCDF shows the first plate limit.
            txtLp1.Text = Format(LamdaP1, "##,##0.00")
            pbxLampp.Image = pbxLp2.Image
            pbxLamrp.Image = pbxLp3.Image
            pbxLampa.Image = pbxLa2.Image
            pbxLamra.Image = pbxLa3.Image
        End If

        lblEscogePerfil.Text = "Escoge la Especificación con la que quieres trabajar"
        Me.ActiveControl = btnRCDF

    End Sub

    ''' <summary>
    ''' Fixed slenderness limits for this screen and for the NTC flexion of flexocompression;
    ''' nothing recomputes them, so edit these values here.
    ''' </summary>
    Friend Shared Sub LimitesEsbeltez()
        LamdaP1 = 7.226999999999999
        LamdaP2 = 9.1542
        LamdaP3 = 24.09
        LamdaA1 = 59.020500000000006
        LamdaA2 = 90.57839999999999
        LamdaA3 = 137.31300000000002
    End Sub
End Class

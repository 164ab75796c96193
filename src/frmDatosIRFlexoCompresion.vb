' On load, fills the IR table and sets Fy and Fu, then uses the string in Analisis to pick one of
' two input layouts. The layout sets the example image, the save button text, and whether the Pr,
' Mrx and Mry entry controls and the resistance controls are visible. Everything runs in this one
' Load handler.
Imports System.Data.SqlClient
Imports System.Data.OleDb

Partial Public Class frmDatosIRFlexoCompresion
    Inherits System.Windows.Forms.Form

    Private Sub frmDatosIRFlexoCompresion_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Queries the database through the table adapter into IRDataSet5.IR on every load, before
        ' the layout is chosen.
        Me.IRTableAdapter.Fill(Me.IRDataSet5.IR)

        ' Fy and Fu are overwritten with these fixed values each time the form loads; they are
        ' declared outside this class part.
        Fy = 3515
        Fu = 4570

        ' Any value other than "Primero" or "Segundo" matches no case and leaves every control as
        ' designed.
        Select Case Analisis

            Case "Primero"

                ' The first layout hides the load and moment inputs with their unit labels, the
                ' resistance group, the sum field and all three calculate buttons.
                pbxEjemplo.Visible = True
                pbxEjemplo.Image = pbxEjemploPrimero.Image
                btnGuardaCargas.Text = "Guarda Longitud"

                lblLetreroPr.Visible = False
                lblPr.Visible = False
                txtPr.Visible = False
                txtPrInt.Visible = False
                lblcmPr.Visible = False
                lblcmPrInt.Visible = False

                lblMrx.Visible = False
                txtMrx.Visible = False
                txtMrxInt.Visible = False
                lblcmMrx.Visible = False
                lblcmMrxInt.Visible = False
                lblLetreroMomExt.Visible = False

                lblMry.Visible = False
                txtMry.Visible = False
                txtMryInt.Visible = False
                lblcmMry.Visible = False
                lblcmMryInt.Visible = False

                grbResistencias.Visible = False
                lblSumaExtremos.Visible = False
                txtSumaExtremos.Visible = False
                btnCalculaResistenciaCompresion.Visible = False
                btnCalculaResistenciaFlexion.Visible = False
                btnCalculaResistenciaFlexoCompresion.Visible = False

            Case "Segundo"

                ' The second layout shows the load and moment inputs but does not set
                ' grbResistencias, the sum field or the calculate buttons, so they keep their
                ' current visibility.
                pbxEjemplo.Visible = True
                pbxEjemplo.Image = pbxEjemploSegundo.Image
                btnGuardaCargas.Text = "Guarda Cargas"

                lblLetreroPr.Visible = True
                lblPr.Visible = True
                txtPr.Visible = True
                txtPrInt.Visible = True
                lblcmPr.Visible = True
                lblcmPrInt.Visible = True

                lblMrx.Visible = True
                txtMrx.Visible = True
                txtMrxInt.Visible = True
                lblcmMrx.Visible = True
                lblcmMrxInt.Visible = True
                lblLetreroMomExt.Visible = True

                lblMry.Visible = True
                txtMry.Visible = True
                txtMryInt.Visible = True
                lblcmMry.Visible = True
                lblcmMryInt.Visible = True
        End Select

    End Sub

End Class

Partial Public Class frmDatosSeccion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fields are checked in order Lx, Ly, Lz. The first empty or non-numeric one stops the save, but values
    ''' already converted stay stored in Lxx or Lyy.
    ''' </summary>
    Private Sub btnGuardaDatos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardaDatos.Click
        '- Aquí manejamos las direcciones de las cargas.
        '- x vertical, y en el mismo plano de lx, pero horizontal
        '- z perpendicular al plano de x o y.
        If Not IsNumeric(txtLx.Text) Then
            MsgBox("Anota el valor de Lx")
            txtLx.Focus()
            Exit Sub
        Else
            Lxx = CDbl(txtLx.Text)
        End If

        If Not IsNumeric(txtLy.Text) Then
            MsgBox("Anota el valor de Ly")
            txtLy.Focus()
            Exit Sub
        Else
            Lyy = CDbl(txtLy.Text)
        End If

        If Not IsNumeric(txtLz.Text) Then
            MsgBox("Anota el valor de Lz")
            txtLz.Focus()
            Exit Sub
        Else
            Lzz = CDbl(txtLz.Text)
        End If

        '- Comenzamos la construcción de la tabla de rigidez
        '- vamos con las primeras ecuaciones.
        '########Ecuación Kxx = - Kyy = - Kzz
        Kxx = 1
        Kyy = -Kxx
        Kzz = -Kxx

        ' Reached only after all three lengths were stored.
        gridTabla.Enabled = True
        lblEscoge.Visible = True

    End Sub

End Class

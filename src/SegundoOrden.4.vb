' Lets only digits, period, comma and backspace into txtDeltaY; any other key shows a message,
' empties the box and is dropped.
Partial Public Class SegundoOrden
    Inherits System.Windows.Forms.Form

    Private Sub txtDeltaY_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDeltaY.KeyPress

        KeyAscii = Asc(e.KeyChar)
        ' Accepts 46 (period) and 48 to 57 (digits), so 'a' (97) falls to the checks below.
        If KeyAscii < 46 Or KeyAscii > 57 Or KeyAscii = 47 Then
            If KeyAscii = 44 Then
                Exit Sub
            End If

            If KeyAscii = 8 Then
                Exit Sub
            End If

            MsgBox("Anota un número")
            txtDeltaY.Text = ""
            e.Handled = True
        End If
    End Sub

End Class

''' <summary>
''' Drives the program as a user does: the main window is made by the program's own start, menu
''' items and buttons are clicked, and a message box is answered and its text kept.
''' </summary>
Module Ayudas

    Private Class Inicio
        Inherits Guia_Estudiantil.My.MyApplication
        Function Principal() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    ''' <summary>The main window, made as the program's start makes it, and shown.</summary>
    Function Principal() As frmInicio
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Dim forma = CType(New Inicio().Principal(), frmInicio)
        forma.Show()
        Return forma
    End Function

    ''' <summary>Clicks the menu item reached by these captions, from the main window.</summary>
    Sub Menu(ByVal inicio As frmInicio, ByVal ParamArray ruta() As String)
        Dim items As ToolStripItemCollection = inicio.MenuStrip1.Items
        Dim item As ToolStripMenuItem = Nothing
        For Each texto In ruta
            item = items.OfType(Of ToolStripMenuItem).First(Function(i) i.Text.Trim() = texto)
            items = item.DropDownItems
        Next
        item.PerformClick()
    End Sub

    ''' <summary>Clicks a cell of the grid's row, as the user picks a section.</summary>
    Sub ClicRenglon(ByVal grid As DataGridView, ByVal renglon As Integer)
        grid.CurrentCell = grid.Rows(renglon).Cells(1)
        grid.GetType().GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(grid, {New DataGridViewCellEventArgs(1, renglon)})
    End Sub

    ''' <summary>The newest open form of the type.</summary>
    Function Abierta(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T).Last()
    End Function

    ''' <summary>Runs the action and returns the text of each message box it shows, closing them.</summary>
    Function Mensajes(ByVal accion As Action) As List(Of String)
        Dim textos As New List(Of String)
        Dim reloj As New Timer With {.Interval = 50}
        AddHandler reloj.Tick, Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.GetType().Name.Contains("MessageBox") Then
                                           Dim campo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                           textos.Add(If(campo Is Nothing, f.Text, CStr(campo.GetValue(f))))
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        reloj.Start()
        accion()
        reloj.Stop()
        Return textos
    End Function
End Module

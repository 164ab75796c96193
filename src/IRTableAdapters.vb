''' <summary>
''' Fills the IR table of any of the IR typed datasets from IR.xml, the table of rolled IR sections
''' that ships beside the program (the file carries its own schema, so DataSet.ReadXml reads the
''' columns with their types).
''' </summary>
Public Class IRTableAdapterBase
    Inherits System.ComponentModel.Component

    Public Property ClearBeforeFill As Boolean = True

    Public Function Fill(ByVal dataTable As DataTable) As Integer
        If ClearBeforeFill Then dataTable.Clear()
        Dim datos As New DataSet
        datos.ReadXml(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "IR.xml"))
        dataTable.Merge(datos.Tables("IR"))
        Return datos.Tables("IR").Rows.Count
    End Function
End Class

Namespace IRDataSet1TableAdapters
    Public Class IRTableAdapter
        Inherits IRTableAdapterBase
    End Class
End Namespace

Namespace IRDataSet2TableAdapters
    Public Class IRTableAdapter
        Inherits IRTableAdapterBase
    End Class
End Namespace

Namespace IRDataSet3TableAdapters
    Public Class IRTableAdapter
        Inherits IRTableAdapterBase
    End Class
End Namespace

Namespace IRDataSet4TableAdapters
    Public Class IRTableAdapter
        Inherits IRTableAdapterBase
    End Class
End Namespace

Namespace IRDataSet5TableAdapters
    Public Class IRTableAdapter
        Inherits IRTableAdapterBase
    End Class
End Namespace

''' <summary>
''' Names the two specifications the exercises follow and how to pick one, passing title and text to
''' frmInformacion's shared layout.
''' </summary>
Public Class frmEspecificaciones
    Inherits frmInformacion

    Public Sub New()
        MyBase.New("Especificaciones", "Los ejercicios siguen dos especificaciones: AISC 2016 (ANSI/AISC 360-16, Specification for Structural Steel Buildings) y la propuesta de las NTC 2017 para diseño y construcción de estructuras de acero del RCDF. En cada ejercicio se escoge una con los botones AISC 2016 y NTC 2017.")
    End Sub
End Class

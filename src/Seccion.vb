''' <summary>
''' Holds one cross-section's geometric, slenderness and material values as public fields, with no
''' behaviour of its own. Fields such as Area, Peso, Ix, Sx, Zx, Ca, J, LamP and LamA match the
''' outputs of PropiedadesIR.Propiedades by name.
''' </summary>
Public Class Seccion
    'Propiedades Geometricas
    Public ID As Integer
    Public TipoCom As Integer
    Public TipoFlex As Integer
    Public TipoFlexoCom As Integer
    Public Nombre As String
    Public Forma As String
    Public Area As Double
    Public Peso As Double
    Public d As Double
    Public b As Double
    Public b2 As Double
    Public ancho As Double
    Public tp As Double
    Public bi As Double
    Public tpi As Double
    Public ta As Double
    Public h As Double
    Public ho As Double
    Public kdis As Double
    Public kdet As Double
    Public k1 As Double
    Public Ix As Double
    Public Iy As Double
    Public Sx As Double
    Public Sy As Double
    Public Zx As Double
    Public Zy As Double
    Public rx As Double
    Public ry As Double
    Public rz As Double
    Public x As Double
    Public y As Double
    Public eo As Double
    Public ro As Double
    Public ro2 As Double
    Public Hc As Double
    Public Ca As Double
    Public J As Double
    Public Cc As Double

    ''' <summary>
    ''' When filled from PropiedadesIR.Propiedades, LamP is the half-flange width over the flange
    ''' thickness and LamA is the web height over the web thickness.
    ''' </summary>
    Public LamP As Double
    Public LamA As Double

    'Esbeltez Eslendeleces
    Public KLrx As Double
    Public KLry As Double
    Public KLrz As Double

    'Resitencia Prueba
    Public g As Double

    'Propiedades del Material
    Public Dt As Double
    Public Fy As Double 'MPa
    Public Fu As Double 'MPa


End Class

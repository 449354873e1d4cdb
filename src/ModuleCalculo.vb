''' <summary>
''' Pérdidas de carga por Darcy–Weisbach con el factor de fricción de Colebrook–White, agua a 20 °C,
''' y la potencia, la energía y el coste anual de la bomba que las vence.
''' </summary>
Public Module ModuleCalculo
    Public Const Viscosidad As Double = 0.000001004 ' m²/s, agua a 20 °C
    Public Const Gravedad As Double = 9.81 ' m/s²
    Public Const Densidad As Double = 1000.0 ' kg/m³

    ''' <summary>Velocidad en m/s de un caudal en m³/h por un diámetro interior en mm: v = Q / (π·d²/4).</summary>
    Public Function Velocidad(caudal As Double, dint As Double) As Double
        Return caudal / 3600.0 / (Math.PI * (dint / 1000.0) ^ 2 / 4.0)
    End Function

    ''' <summary>Caudal en m³/h de una velocidad en m/s por un diámetro interior en mm.</summary>
    Public Function Caudal(velocidad As Double, dint As Double) As Double
        Return velocidad * Math.PI * (dint / 1000.0) ^ 2 / 4.0 * 3600.0
    End Function

    ''' <summary>
    ''' Factor de fricción de Colebrook–White, 1/√f = −2·log10(ε/(3.7·D) + 2.51/(Re·√f)), resuelto por
    ''' iteración sobre 1/√f hasta que deja de cambiar.
    ''' </summary>
    Public Function FactorFriccion(reynolds As Double, rugosidadRelativa As Double) As Double
        Dim x As Double = 1.0 / Math.Sqrt(0.02), anterior As Double
        Do
            anterior = x
            x = -2.0 * Math.Log10(rugosidadRelativa / 3.7 + 2.51 * x / reynolds)
        Loop While Math.Abs(x - anterior) > 0.000000001
        Return 1.0 / (x * x)
    End Function

    ''' <summary>Pérdida de carga del tramo en m c.a. con su rugosidad absoluta n (0 a 2).</summary>
    Public Function PerdidaCarga(tramo As Tramo, n As Integer) As Double
        Dim d As Double = tramo.Dint / 1000.0
        Dim v As Double = Velocidad(tramo.Caudal, tramo.Dint)
        Dim f As Double = FactorFriccion(v * d / Viscosidad, tramo.Rugosidad(n) / 1000.0 / d)
        Return f * tramo.Longitud / d * v ^ 2 / (2.0 * Gravedad)
    End Function

    ''' <summary>Pérdida de carga H del circuito en m c.a.: la suma de la de sus tramos.</summary>
    Public Function PerdidaCircuito(tramos As List(Of Tramo), n As Integer) As Double
        Return tramos.Sum(Function(t) PerdidaCarga(t, n))
    End Function

    ''' <summary>
    ''' Potencia de la bomba en kW, P = Q·d·g·H / η, con Q el mayor caudal de los tramos (el de la
    ''' bomba) en m³/s y η = d_rendimiento.
    ''' </summary>
    Public Function Potencia(tramos As List(Of Tramo), perdida As Double) As Double
        Dim q As Double = tramos.Max(Function(t) t.Caudal) / 3600.0
        Return q * Densidad * Gravedad * perdida / d_rendimiento / 1000.0
    End Function

    ''' <summary>Coste anual en € de la potencia en kW: kWh al año (P × horas) por el precio del kWh.</summary>
    Public Function CosteAnual(potencia As Double) As Double
        Return potencia * d_HoraFuncionamiento * d_PrecioKw
    End Function

    ''' <summary>
    ''' Tramos de la tabla "acero", "fundicion" u "hormigon" equivalentes a los plásticos, con su
    ''' longitud y caudal: a) por diámetro nominal comercial (Equivalente) o b) por diámetro interior
    ''' (EquivalenteAjustado). Deja Matriz en esa tabla.
    ''' </summary>
    Public Function TramosEquivalentes(plasticos As List(Of Tramo), tabla As String, porDiametroInterior As Boolean) As List(Of Tramo)
        Dim equivalentes As New List(Of Tramo)
        For Each t In plasticos
            If porDiametroInterior Then
                EquivalenteAjustado(t.Dint, tabla)
            Else
                Equivalente(CDbl(t.DN), tabla)
            End If
            equivalentes.Add(New Tramo With {.Serie = s_serie, .DN = s_dn, .Dint = d_dint, .Longitud = t.Longitud,
                             .Caudal = t.Caudal, .Rugosidad = {d_rugAbsAFH0, d_rugAbsAFH1, d_rugAbsAFH2}})
        Next
        Return equivalentes
    End Function
End Module

''' <summary>
''' Un tramo del circuito: DN y diámetro interior en mm, longitud en m, caudal en m³/h y las tres
''' rugosidades absolutas en mm.
''' </summary>
Public Class Tramo
    Public Serie, DN, PN As String
    Public Dint, Longitud, Caudal As Double
    Public Rugosidad() As Double
End Class

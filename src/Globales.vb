''' <summary>
''' Variables globales compartidas por ModulePipes, ModuleCalculo, CuerpoInformeRTF y los
''' formularios: la tubería elegida o buscada y los parámetros de la bomba.
''' </summary>
Public Module Globales
    ' Tubería plástica elegida (etiqueta de AsignaPlasticoaMatriz) y datos de la fila buscada.
    Public TipoDePlastico As String = ""
    Public s_dn As String = ""
    Public s_serie As String = ""
    Public s_Pn As String = ""
    Public s_rug1 As String = ""
    Public s_rug2 As String = ""
    Public s_rug3 As String = ""
    ' Diámetro interior en mm y rugosidades absolutas en mm: plástico (P) y acero, fundición u
    ' hormigón equivalente (AFH).
    Public d_dint As Double
    Public d_rugAbsP0, d_rugAbsP1, d_rugAbsP2 As Double
    Public d_rugAbsAFH0, d_rugAbsAFH1, d_rugAbsAFH2 As Double
    ' Bomba: rendimiento como fracción (0.75 = 75 %), precio del kWh en €/kWh y horas anuales.
    Public d_rendimiento As Double
    Public d_PrecioKw As Double
    Public d_HoraFuncionamiento As Double
End Module

Module CuerpoInformeRTF

    ''' <summary>
    ''' This is an RTF fragment, so accents use RTF escapes like \'f3. Because it is a property, the
    ''' three values are read and joined in each time it is read, so every report shows the values
    ''' in force. For example, d_rendimiento = 0.75 prints as 75 %.
    ''' </summary>
    Public ReadOnly Property informeBomba As String
        Get
            Return "\page 
\b\fs24 6. Datos de consumo y funcionamiento de la bomba de agua\par
\par
\b0\fs20 Para poder establecer un comparativo entre los diferentes sistemas y teniendo en cuenta la evoluci\'f3n de las p\'e9rdidas de carga por el aumento de la rugosidad, debemos definir los valores de funcionamiento de la bomba de agua.\fs24\par
\fs16\par
\b\fs18\tab Cálculo de la Potencia hidráulica en kW \par
\par

\pard\li720 P = (Q * d * g * H) / \f1\u330? \par
\b0\fs20\par
\fs18 Siendo: \par
       P = Potencia expresada en kW \par
       d = Densidad del agua (1000 kg/m³) \par
       Q = Caudal en m³/s \par 
       g = Gravedad (9.81 m/s²) \par
       H = Presi\'f3n en mca \par
       \f1\u330? = rendimiento total (rendimientos hidráulico, mecánico y eléctrico).\par
\fs20\par

\pard{\*\pn\pnlvlblt\pnf3\pnindent0{\pntxtb}}\nowidctlpar\fi-360\li720

\ Rendimiento estimado de la Bomba: \tab " & (d_rendimiento * 100) & " %\par
\ Precio estimado del kWh:\tab\tab " & d_PrecioKw & " €/kWh\par
\ Horas de funcionamiento anuales:\tab " & d_HoraFuncionamiento & " h/a\par
\pard
\par
\par

 " 'Cierre de informeBomba
        End Get
    End Property
    'Este es el informe por defecto generado de la Bomba

    ' Sistemas comparados: el plástico tal como se introdujo y los equivalentes de las tablas de
    ' acero, fundición y hormigón de ModulePipes, en el mismo orden.
    Private ReadOnly Sistemas() As String = {"Pl\'e1stico", "Acero", "Fundici\'f3n d\'factil", "Hormig\'f3n"}
    Private ReadOnly Tablas() As String = {"acero", "fundicion", "hormigon"}

    ''' <summary>
    ''' The whole RTF report: title and purpose, the plastic segments (1) and their steel, ductile
    ''' iron and concrete equivalents (2 to 4) with their head losses, each system's circuit head
    ''' loss (5), informeBomba (6), and the yearly power, energy and cost of each system (7).
    ''' </summary>
    Public Function GeneraInforme(plasticos As List(Of Tramo), porDiametroInterior As Boolean) As String
        Dim circuitos As New List(Of List(Of Tramo)) From {plasticos}
        For Each tabla In Tablas
            circuitos.Add(TramosEquivalentes(plasticos, tabla, porDiametroInterior))
        Next
        Dim perdidas(3, 2) As Double
        For i = 0 To 3
            For n = 0 To 2
                perdidas(i, n) = PerdidaCircuito(circuitos(i), n)
            Next
        Next

        Dim rtf As New Text.StringBuilder("{\rtf1\ansi\deff0{\fonttbl{\f0\fswiss Arial;}{\f1\froman Times New Roman;}{\f3\ftech\fcharset2 Symbol;}}\margl1000\margr1000" & vbCrLf)
        rtf.AppendLine("\pard\qc{\b\fs32 EfiTub\par\fs24 Informe comparativo de costes de bombeo\par}\par")
        rtf.AppendLine("\pard\fs20 Se comparan las p\'e9rdidas de carga del circuito m\'e1s desfavorable en tuber\'edas pl\'e1sticas con las del mismo circuito en tuber\'edas de acero, fundici\'f3n d\'factil y hormig\'f3n, y el coste anual de la energ\'eda que consume la bomba para vencerlas.\par")
        rtf.AppendLine("Equivalencia elegida: " & If(porDiametroInterior,
            "b) por di\'e1metro interior, para una velocidad y una p\'e9rdida de carga similares.",
            "a) por di\'e1metros nominales comerciales.") & "\par")
        rtf.AppendLine("Las p\'e9rdidas de carga h se calculan por Darcy-Weisbach con el factor de fricci\'f3n de Colebrook-White (agua a 20 \'b0C) para las tres rugosidades absolutas k1, k2 y k3 de cada tuber\'eda, que crecen con su envejecimiento.\par")

        For i = 0 To 3
            rtf.AppendLine("\par{\b\fs24 " & (i + 1) & ". " & If(i = 0, "Tuber\'edas pl\'e1sticas", "Tuber\'edas equivalentes: " & Sistemas(i)) & "\par}")
            rtf.AppendLine("\pard\tx500\tx2700\tx3400\tx4300\tx5900\tx6700\tx7500\tx8200\tx9100\tx9800\fs16{\b N.\'ba\tab Serie\tab DN\tab Dint (mm)\tab k1 / k2 / k3 (mm)\tab L (m)\tab Q (m\'b3/h)\tab v (m/s)\tab h1 (m c.a.)\tab h2\tab h3}\par")
            For j = 0 To circuitos(i).Count - 1
                Dim t As Tramo = circuitos(i)(j)
                rtf.AppendLine((j + 1) & "\tab " & t.Serie & "\tab " & t.DN & "\tab " & Format(t.Dint, "0.0") & "\tab " &
                    String.Join(" / ", t.Rugosidad) & "\tab " & Format(t.Longitud, "0.##") & "\tab " & Format(t.Caudal, "0.##") & "\tab " &
                    Format(Velocidad(t.Caudal, t.Dint), "0.00") & "\tab " & Format(PerdidaCarga(t, 0), "0.000") & "\tab " &
                    Format(PerdidaCarga(t, 1), "0.000") & "\tab " & Format(PerdidaCarga(t, 2), "0.000") & "\par")
            Next
            rtf.AppendLine("\pard\fs20")
        Next

        rtf.AppendLine("\par{\b\fs24 5. P\'e9rdida de carga del circuito\par}")
        rtf.AppendLine("H en m c.a., suma de las p\'e9rdidas de carga de los tramos de cada sistema:\par")
        rtf.AppendLine("\pard\tx2400\tx4000\tx5600{\b Sistema\tab H con k1\tab H con k2\tab H con k3}\par")
        For i = 0 To 3
            rtf.AppendLine(Sistemas(i) & "\tab " & Format(perdidas(i, 0), "0.000") & "\tab " & Format(perdidas(i, 1), "0.000") & "\tab " & Format(perdidas(i, 2), "0.000") & "\par")
        Next
        rtf.AppendLine("\pard")

        rtf.AppendLine(informeBomba)

        rtf.AppendLine("\plain\f0\par{\b\fs24 7. Comparativa de costes\par}")
        rtf.AppendLine("\fs20 Potencia de la bomba P con el mayor caudal de los tramos (el de la bomba), energ\'eda anual P \'d7 horas y coste anual con el precio del kWh; el sobrecoste es el de cada sistema sobre el pl\'e1stico con la misma rugosidad.\par")
        rtf.AppendLine("\pard\tx2400\tx3100\tx4500\tx5800\tx7300\tx8700\fs18{\b Sistema\tab k\tab H (m c.a.)\tab P (kW)\tab kWh/a\tab \'80/a\tab Sobrecoste (\'80/a)}\par")
        For i = 0 To 3
            For n = 0 To 2
                Dim p As Double = Potencia(circuitos(i), perdidas(i, n))
                rtf.AppendLine(Sistemas(i) & "\tab k" & (n + 1) & "\tab " & Format(perdidas(i, n), "0.000") & "\tab " & Format(p, "0.00") & "\tab " &
                    Format(p * d_HoraFuncionamiento, "#,##0") & "\tab " & Format(CosteAnual(p), "#,##0.00") & "\tab " &
                    If(i = 0, "", Format(CosteAnual(p) - CosteAnual(Potencia(plasticos, perdidas(0, n))), "#,##0.00")) & "\par")
            Next
        Next
        rtf.Append("\pard}")
        Return TextoRTF(rtf.ToString())
    End Function

    ''' <summary>
    ''' RTF text with each character above ASCII as an RTF escape (\'f3 for ó, \u8364? for €): Mono's
    ''' RichTextBox shows such a character written raw as '?', and the escapes read alike everywhere.
    ''' </summary>
    Public Function TextoRTF(texto As String) As String
        Return String.Concat(texto.Select(Function(c) If(AscW(c) > 255, "\u" & AscW(c) & "?", If(AscW(c) > 127, "\'" & Hex(AscW(c)), CStr(c)))))
    End Function

End Module

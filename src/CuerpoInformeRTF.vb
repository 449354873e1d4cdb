Module CuerpoInformeRTF

    ''' <summary>
    ''' This is an RTF fragment, so accents use RTF escapes like \'f3. Because it is a module field,
    ''' the three values are read and joined in once, when the module is first used, and later
    ''' changes do not show. For example, d_rendimiento = 0.75 prints as 75 %.
    ''' </summary>
    Public informeBoma As String = "\page 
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
       d = Densidad del agua (1000 kg/m³)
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

 " 'Cierre de informeBoma
    'Estes es el informe por defecto generado de la Bomba

End Module

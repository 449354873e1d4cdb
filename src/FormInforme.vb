Public Class FormInforme
    'Ventana del informe de resultados.

    ' Texto RTF del informe, tal como lo escribe CuerpoInformeRTF.
    Private ReadOnly informe As String

    Public Sub New(informe As String)

        ' Esta llamada es exigida por el diseñador.
        InitializeComponent()

        Me.informe = informe
    End Sub

    Private Sub FormInforme_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono's RichTextBox keeps bold and sizes only when the text is set after its handle exists.
        RichTextBox1.Rtf = informe
    End Sub

    Private Sub ExportarPDF_Click(sender As Object, e As EventArgs) Handles ExportarPDF.Click
        If SaveFileDialog1.ShowDialog(Me) = DialogResult.OK Then
            ExportaPDF(SaveFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Escribe el RTF del informe junto al PDF pedido y lo convierte con RtfToPdfConverter, que
    ''' informa al usuario del resultado.
    ''' </summary>
    Public Sub ExportaPDF(rutaPdf As String)
        Dim rutaRtf As String = IO.Path.ChangeExtension(rutaPdf, ".rtf")
        IO.File.WriteAllText(rutaRtf, informe)
        RtfToPdfConverter.ConvertRtfToPdf(rutaRtf, rutaPdf)
    End Sub

End Class

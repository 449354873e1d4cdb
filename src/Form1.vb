Public Class Form1
    'Form de introducción con descripción de la aplicación.

    Private rtfText As String = "{\rtf1\ansi\deff0{\pard\li300\fs28\b EfiTub\par\par}{\pard\li300\b Descripción de la aplicación\par\par}{\pard\li300 Esta aplicación permite realizar una estimación comparativa de los costes económicos entre la elección de tuberías plásticas y tuberías de acero, fundición y hormigón.\par\par}{\pard\li300 El análisis se basa exclusivamente en las pérdidas de carga generadas en las tuberías, descartando las caídas de presión debidas a válvulas y altura geométrica, ya que estos factores son prácticamente iguales en todos los sistemas considerados.\par\par}{\pard\li300\b Funcionamiento\par\par}{\pard\li300\b 1. Definir los tramos de tubería (circuito más desfavorable)\par}{\pard\li600 - Seleccionar el material plástico de la tubería.\par}{\pard\li600 - Elegir el diámetro nominal del tramo.\par}{\pard\li600 - Introducir el caudal transportado o, alternativamente, la velocidad del fluido.\par}{\pard\li600 - Agregar el tramo a la tabla y repetir el proceso hasta completar el estudio.\par\par}{\pard\li300\b 2. Ingresar los parámetros de la instalación\par}{\pard\li600 a) Se establecen las equivalencias entre los diámetros nominales comerciales de tuberías de acero, fundición y hormigón, y los correspondientes a tuberías plásticas.\par}{\pard\li600 b) Se determinan los diámetros nominales equivalentes entre tuberías  de acero, fundición y hormigón, y tuberías plásticas, considerando  el diámetro interior  para asegurar condiciones de trabajo similares  en términos de velocidad y pérdida de carga \par}{\pard\par}{\pard\li600 - Especificar el rendimiento de la bomba.\par}{\pard\li600 - Indicar las horas de funcionamiento previstas.\par\par}{\pard\li300\b 3. Generar el informe de resultados\par}{\pard\li600 - Visualizar el análisis comparativo con los costes estimados.\par}}"

    Public Sub New()

        ' Esta llamada es exigida por el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' DpiX of the form's Graphics is the DPI of its screen (Mono's Control has no DeviceDpi),
        ' and 96 DPI is 100% scaling, so 144 DPI gives 1.5 (150%). At exactly 96 the factor is 1
        ' and no warning is shown. The designer sets AutoScaleMode to None, so the fixed layout is
        ' not rescaled.
        Dim zoomFactor As Single = Me.CreateGraphics().DpiX / 96.0F ' Calcula el escalado del sistema operativo (96 DPI = 100% escala)
        If zoomFactor > 1 Then
            MostrarAdvertenciaDPI(zoomFactor)
        End If

        ' The main window opens while this form is loading. This form is TopMost, so it stays in
        ' front of the main window.
        Dim form_app As Form = New FormApp
        form_app.Show() 'Carga la aplicación en segundo plano
        RichTextBox1.Rtf = TextoRTF(rtfText)
    End Sub

    ''' <summary>
    ''' The form is hidden rather than closed, so the form object stays alive.
    ''' </summary>
    Private Sub Aceptar_Click(sender As Object, e As EventArgs) Handles Aceptar.Click
        Me.Hide()
    End Sub

    Private Sub MostrarAdvertenciaDPI(dpiScale As Single)
        ' CInt rounds to the nearest integer, so 1.25 becomes 125.
        Dim porcentaje As Integer = CInt(dpiScale * 100)
        MessageBox.Show("ADVERTENCIA DE VISUALIZACIÓN" & vbCrLf & vbCrLf &
            "Tiene configurado el escalado de pantalla de Windows (DPI) en " & porcentaje & "%." & vbCrLf &
            "Esto puede provocar que los textos y elementos gráficos de la aplicación no se muestren correctamente." &
            vbCrLf & vbCrLf &
            "Para una mejor experiencia, se recomienda ajustar la escala de pantalla al 100%.",
            "BralaRel - advertencia", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

End Class

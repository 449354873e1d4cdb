Public Class FormApp
    'Ventana principal: tramos del circuito, parámetros de la instalación e informe.

    ' Tubería del DN elegido, a la espera de su longitud y caudal; Nothing sin DN.
    Private tramoActual As Tramo
    ' Evita que el caudal y la velocidad, calculados uno del otro, se recalculen sin fin.
    Private calculando As Boolean
    ' El último de los dos que escribió el usuario.
    Private escrito As TextBox

    Private Sub cmbMaterial_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbMaterial.SelectedIndexChanged
        cmbDN.SelectedIndex = -1
        cmbDN.Items.Clear()
        If cmbMaterial.SelectedIndex < 0 Then Exit Sub
        TipoDePlastico = cmbMaterial.Text
        AsignaPlasticoaMatriz()
        ArrayDN()
        For Each dn In vectorDN
            cmbDN.Items.Add(dn)
        Next
    End Sub

    Private Sub cmbDN_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDN.SelectedIndexChanged
        tramoActual = Nothing
        If cmbDN.SelectedIndex >= 0 Then
            ' Equivalente deja Matriz en la tabla de acero, fundición u hormigón: se vuelve a elegir
            ' la tabla plástica antes de Dint.
            TipoDePlastico = cmbMaterial.Text
            AsignaPlasticoaMatriz()
            s_dn = cmbDN.Text
            Dint()
            tramoActual = New Tramo With {.Serie = s_serie, .DN = s_dn, .Dint = d_dint, .PN = s_Pn,
                                          .Rugosidad = {d_rugAbsP0, d_rugAbsP1, d_rugAbsP2}}
        End If
        lblSerie.Text = "Serie: " & If(tramoActual Is Nothing, "", s_serie)
        lblDint.Text = "Diámetro interior (mm): " & If(tramoActual Is Nothing, "", CStr(d_dint))
        lblPN.Text = "PN: " & If(tramoActual Is Nothing, "", s_Pn)
        lblRugosidad.Text = "Rugosidad (mm): " & If(tramoActual Is Nothing, "", s_rug1 & " / " & s_rug2 & " / " & s_rug3)
        ' Con el nuevo diámetro se recalcula lo que no escribió el usuario.
        If escrito IsNot Nothing Then Caudal_Velocidad_TextChanged(escrito, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' El usuario escribe el caudal o la velocidad, y el otro se calcula con el diámetro interior.
    ''' </summary>
    Private Sub Caudal_Velocidad_TextChanged(sender As Object, e As EventArgs) Handles txtCaudal.TextChanged, txtVelocidad.TextChanged
        If calculando Then Exit Sub
        calculando = True
        escrito = CType(sender, TextBox)
        Dim valor As Double
        Dim destino As TextBox = If(sender Is txtCaudal, txtVelocidad, txtCaudal)
        If tramoActual Is Nothing OrElse Not Double.TryParse(escrito.Text, valor) Then
            destino.Text = ""
        ElseIf sender Is txtCaudal Then
            destino.Text = Format(Velocidad(valor, tramoActual.Dint), "0.###")
        Else
            destino.Text = Format(Caudal(valor, tramoActual.Dint), "0.###")
        End If
        calculando = False
    End Sub

    Private Sub AgregarTramo_Click(sender As Object, e As EventArgs) Handles AgregarTramo.Click
        Dim longitud, caudal As Double
        Dim falta As String = ""
        If cmbMaterial.SelectedIndex < 0 Then
            falta = "Seleccione el material de la tubería."
        ElseIf tramoActual Is Nothing Then
            falta = "Seleccione el diámetro nominal (DN) del tramo."
        ElseIf Not Double.TryParse(txtLongitud.Text, longitud) OrElse longitud <= 0 Then
            falta = "Introduzca la longitud del tramo en m, un número mayor que cero."
        ElseIf Not Double.TryParse(txtCaudal.Text, caudal) OrElse caudal <= 0 Then
            falta = "Introduzca el caudal del tramo (m³/h) o su velocidad (m/s)."
        End If
        If falta <> "" Then
            MessageBox.Show(falta, "EfiTub", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim t As Tramo = tramoActual
        t.Longitud = longitud
        t.Caudal = caudal
        ' La fila guarda su tramo, que es lo que lee el informe.
        dgvTramos.Rows(dgvTramos.Rows.Add(t.Serie, t.DN, t.Dint, t.PN, t.Longitud, t.Caudal,
            Velocidad(t.Caudal, t.Dint), t.Rugosidad(0), t.Rugosidad(1), t.Rugosidad(2))).Tag = t
        ' Entradas limpias para el siguiente tramo.
        cmbMaterial.SelectedIndex = -1
        txtCaudal.Text = ""
        txtVelocidad.Text = ""
        txtLongitud.Text = ""
    End Sub

    Private Sub GenerarInforme_Click(sender As Object, e As EventArgs) Handles GenerarInforme.Click
        Dim rendimiento, precio, horas As Double
        Dim falta As String = ""
        If dgvTramos.Rows.Count = 0 Then
            falta = "Agregue al menos un tramo a la tabla."
        ElseIf Not Double.TryParse(txtRendimiento.Text, rendimiento) OrElse rendimiento <= 0 OrElse rendimiento > 100 Then
            falta = "Rendimiento de la bomba (%): un número mayor que 0 y no mayor que 100."
        ElseIf Not Double.TryParse(txtPrecioKw.Text, precio) OrElse precio <= 0 Then
            falta = "Precio del kWh (€/kWh): un número mayor que 0."
        ElseIf Not Double.TryParse(txtHoras.Text, horas) OrElse horas <= 0 Then
            falta = "Horas de funcionamiento anuales: un número mayor que 0."
        End If
        If falta <> "" Then
            MessageBox.Show(falta, "EfiTub", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        d_rendimiento = rendimiento / 100
        d_PrecioKw = precio
        d_HoraFuncionamiento = horas
        Dim tramos As List(Of Tramo) = dgvTramos.Rows.Cast(Of DataGridViewRow).Select(Function(fila) CType(fila.Tag, Tramo)).ToList()
        Dim informe As New FormInforme(GeneraInforme(tramos, rbDiametroInterior.Checked))
        informe.Show(Me)
    End Sub

    ''' <summary>
    ''' Form1, el formulario principal de la aplicación, solo está oculto: al cerrar esta ventana se
    ''' cierra también, y termina el programa.
    ''' </summary>
    Private Sub FormApp_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Form1.Close()
    End Sub

End Class

''' <summary>
''' Issue 3's jobs (parameters, calculation, report) and issue 4's export, with the rules they rest
''' on: the equivalence lookups, the friction factor, the sums and the cost.
''' </summary>
Public Class InformeTests

    Private Shared Function TramoPE160(caudal As Double, longitud As Double) As Tramo
        Return New Tramo With {.Serie = "PE100 SDR 17 PN10", .DN = "160", .Dint = 141.0, .PN = "10",
                               .Longitud = longitud, .Caudal = caudal, .Rugosidad = {0.003, 0.015, 0.04}}
    End Function

    ' A window with two segments of different series and the pump values typed in.
    Private Shared Function VentanaConDosTramos() As FormApp
        Dim app As New FormApp()
        app.Show()
        For Each t In {("PE100 -- SDR 17 -- PN10", 160, "50", "120"), ("PVC-U -- SDR 26 -- PN10", 110, "30", "80")}
            app.cmbMaterial.SelectedItem = t.Item1
            app.cmbDN.SelectedItem = t.Item2
            app.txtCaudal.Text = t.Item3
            app.txtLongitud.Text = t.Item4
            app.AgregarTramo.PerformClick()
        Next
        app.txtRendimiento.Text = "75"
        app.txtPrecioKw.Text = CStr(0.15)
        app.txtHoras.Text = "4000"
        Return app
    End Function

    Private Shared Function UltimoInforme() As FormInforme
        Return Application.OpenForms.OfType(Of FormInforme)().LastOrDefault()
    End Function

    <Fact>
    Public Sub GenerarInforme_MuestraLasSeccionesConLosValoresEnVigor()
        Using app = VentanaConDosTramos()
            app.rbDiametroInterior.Checked = True
            app.GenerarInforme.PerformClick()
            Dim informe = UltimoInforme()
            Dim texto = informe.RichTextBox1.Text
            For Each seccion In {"1. Tuberías plásticas", "2. Tuberías equivalentes: Acero", "3. Tuberías equivalentes: Fundición dúctil",
                                 "4. Tuberías equivalentes: Hormigón", "5. Pérdida de carga del circuito", "6. Datos de consumo", "7. Comparativa de costes",
                                 "b) por diámetro interior"}
                Assert.Contains(seccion, texto)
            Next
            Assert.True(informe.RichTextBox1.ReadOnly)
            Assert.Contains("75 %", texto)
            Assert.Contains("4000 h/a", texto)
            ' The plastic circuit's head loss with k1, as section 5 prints it.
            Dim plasticos = app.dgvTramos.Rows.Cast(Of DataGridViewRow).Select(Function(f) CType(f.Tag, Tramo)).ToList()
            Assert.Contains(Format(PerdidaCircuito(plasticos, 0), "0.000"), texto)
            informe.Close()

            ' A second report after changing the efficiency and the equivalence shows the new values.
            app.txtRendimiento.Text = "80"
            app.rbDiametroNominal.Checked = True
            app.GenerarInforme.PerformClick()
            Dim segundo = UltimoInforme()
            Assert.NotSame(informe, segundo)
            Assert.Contains("80 %", segundo.RichTextBox1.Text)
            Assert.Contains("a) por diámetros nominales", segundo.RichTextBox1.Text)
            segundo.Close()
        End Using
    End Sub

    <Fact>
    Public Sub GenerarInforme_RechazaCamposVaciosOFueraDeRango()
        Using app As New FormApp()
            app.Show()
            Dim genera = Function() CierraMensajes(Sub() app.GenerarInforme.PerformClick()).Single()
            Assert.Contains("tramo", genera())
        End Using
        Using app = VentanaConDosTramos()
            Dim genera = Function() CierraMensajes(Sub() app.GenerarInforme.PerformClick()).Single()
            For Each rendimiento In {"", "0", "101", "x"}
                app.txtRendimiento.Text = rendimiento
                Assert.Contains("Rendimiento", genera())
            Next
            app.txtRendimiento.Text = "75"
            app.txtPrecioKw.Text = "0"
            Assert.Contains("Precio", genera())
            app.txtPrecioKw.Text = "1"
            app.txtHoras.Text = ""
            Assert.Contains("Horas", genera())
            Assert.Null(UltimoInforme())
        End Using
    End Sub

    <Fact>
    Public Sub TramosEquivalentes_LaEleccionAOBLlegaAEquivalenteOAEquivalenteAjustado()
        Dim plasticos As New List(Of Tramo) From {TramoPE160(50, 120)}
        ' a) the DN 160 rounds down on the second field: 158.0 (DN 150).
        Dim a = TramosEquivalentes(plasticos, "fundicion", False).Single()
        Assert.Equal({"150", "158"}, {a.DN, CStr(a.Dint)})
        ' b) the inner diameter 141 rounds up: 143.1 (DN 140).
        Dim b = TramosEquivalentes(plasticos, "fundicion", True).Single()
        Assert.Equal({"140", "143.1"}, {b.DN, b.Dint.ToString(Globalization.CultureInfo.InvariantCulture)})
        Assert.Equal({0.12, 1.075, 2.5}, b.Rugosidad)
        Assert.Equal(Tuple.Create(120.0, 50.0, "Fundición dúctil"), Tuple.Create(b.Longitud, b.Caudal, b.Serie))
        ' b) the inner diameter 1061.4 (PVC-O DN 1100) rounds up to the DN 1100 row, 1123.2.
        plasticos(0).Dint = 1061.4
        Dim b1100 = TramosEquivalentes(plasticos, "fundicion", True).Single()
        Assert.Equal({"1100", "1123.2"}, {b1100.DN, b1100.Dint.ToString(Globalization.CultureInfo.InvariantCulture)})
    End Sub

    <Fact>
    Public Sub Equivalente_DaLaFilaMasCercanaPorDebajoOLaPrimera()
        Equivalente(500, "hormigon")
        Assert.Equal("500", s_dn)
        Assert.Equal(500.0, d_dint)
        ' Strictly below still rounds down, and the first row above with no row below is reported.
        Equivalente(650, "hormigon")
        Assert.Equal("600", s_dn)
        Equivalente(450, "hormigon")
        Assert.Equal("500", s_dn)
        ' Above every row, the last row is reported.
        Equivalente(2500, "hormigon")
        Assert.Equal("2000", s_dn)
        ' Steel rows in ascending order: 1100 gives 1097.4 (DN 1118), not 993.8 (DN 1016).
        Equivalente(1100, "acero")
        Assert.Equal({"1118", "1097.4"}, {s_dn, d_dint.ToString(Globalization.CultureInfo.InvariantCulture)})
    End Sub

    <Fact>
    Public Sub FactorFriccion_ColebrookWhiteComoElCalculoAMano()
        ' Re = 10^5, ε/D = 10^-4: f = 0.01851 (Moody chart and the implicit equation by hand).
        Assert.Equal(0.01851, FactorFriccion(100000.0, 0.0001), 5)
        ' A rougher pipe at the same Re loses more.
        Assert.True(FactorFriccion(100000.0, 0.01) > 0.037)
    End Sub

    <Fact>
    Public Sub PerdidaCircuito_SumaDarcyWeisbachDeLosTramos()
        ' D = 0.1 m at v = 1 m/s (Q = 28.274 m³/h), ε = 0.01 mm, L = 100 m: Re = 99602,
        ' f = 0.018528, h = f·L/D·v²/2g = 0.9443 m c.a.
        Dim t As New Tramo With {.Dint = 100.0, .Longitud = 100.0, .Caudal = 28.274334, .Rugosidad = {0.01, 0.1, 1.0}}
        Assert.Equal(0.9443, PerdidaCarga(t, 0), 4)
        Assert.True(PerdidaCarga(t, 2) > PerdidaCarga(t, 1))
        Dim circuito As New List(Of Tramo) From {t, TramoPE160(50, 120)}
        Assert.Equal(PerdidaCarga(t, 1) + PerdidaCarga(circuito(1), 1), PerdidaCircuito(circuito, 1), 12)
    End Sub

    <Fact>
    Public Sub PotenciaYCoste_ConElMayorCaudalDeLosTramos()
        d_rendimiento = 0.5
        d_HoraFuncionamiento = 1000
        d_PrecioKw = 0.2
        ' Q = 36 m³/h = 0.01 m³/s, H = 10 m: P = 0.01·1000·9.81·10 / 0.5 = 1962 W.
        Dim circuito As New List(Of Tramo) From {TramoPE160(18, 10), TramoPE160(36, 10)}
        Dim p = Potencia(circuito, 10.0)
        Assert.Equal(1.962, p, 9)
        ' 1962 kWh a year at 0.2 €/kWh.
        Assert.Equal(392.4, CosteAnual(p), 9)
    End Sub

    <Fact>
    Public Sub ExportarPDF_EscribeElInformeConLibreOffice()
        Dim carpeta = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(carpeta)
        Using app = VentanaConDosTramos()
            app.GenerarInforme.PerformClick()
            Dim informe = UltimoInforme()
            Dim pdf = IO.Path.Combine(carpeta, "informe.pdf")
            Dim mensajes = CierraMensajes(Sub() informe.ExportaPDF(pdf))
            Assert.Contains("El PDF se guardó correctamente", mensajes.Single())
            Dim texto = Process.Start(New ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True}).StandardOutput.ReadToEnd()
            Assert.Contains("7. Comparativa de costes", texto)
            Assert.Contains("Fundición dúctil", texto)
            Assert.Contains("75 %", texto)

            ' Without soffice on PATH, Word counts as missing and no PDF is written.
            Dim path = Environment.GetEnvironmentVariable("PATH")
            Environment.SetEnvironmentVariable("PATH", "/nonexistent")
            Try
                Dim otro = IO.Path.Combine(carpeta, "otro.pdf")
                Assert.Contains("Microsoft Word no está instalado", CierraMensajes(Sub() informe.ExportaPDF(otro)).Single())
                Assert.False(IO.File.Exists(otro))
            Finally
                Environment.SetEnvironmentVariable("PATH", path)
                informe.Close()
            End Try
        End Using
    End Sub

End Class

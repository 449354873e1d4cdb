''' <summary>Issue 2's jobs: start, defining the segments in FormApp, and the lookups they rest on.</summary>
Public Class VentanaPrincipalTests

    ' Picks a material and a DN in the window as the user does.
    Private Shared Sub EligeTubo(app As FormApp, material As String, dn As Integer)
        ' Selecting a material runs cmbMaterial_SelectedIndexChanged, which refills cmbDN, so the
        ' DN can only be picked after it.
        app.cmbMaterial.SelectedItem = material
        app.cmbDN.SelectedItem = dn
    End Sub

    <Fact>
    Public Sub Arranque_Form1AbreLaVentanaPrincipalYAceptarLaOculta()
        ' Form1's default instance, which My.MyApplication makes the main form.
        Dim inicio As Form1 = EfiTub.My.MyProject.Forms.Form1
        ' Single() fails if showing Form1 leaves no FormApp or more than one open.
        inicio.Show()
        Dim app As FormApp = Application.OpenForms.OfType(Of FormApp)().Single()
        Assert.True(app.Visible)
        Assert.Contains("Definir los tramos", inicio.RichTextBox1.Text)

        inicio.Aceptar.PerformClick()
        Assert.False(inicio.Visible)
        Assert.True(app.Visible)

        ' Closing the main window ends the program: Form1, the main form, closes too.
        app.Close()
        ' FormApp_FormClosed closes Form1's default instance, the same object as inicio, so it
        ' ends disposed.
        Assert.True(inicio.IsDisposed)
    End Sub

    <Fact>
    Public Sub ElegirMaterialYDN_MuestraLosDatosDeLaTabla()
        Using app As New FormApp()
            app.Show()
            app.cmbMaterial.SelectedItem = "PE100 -- SDR 17 -- PN10"
            ' The count is whatever vectorDN holds after ArrayDN for this series.
            Assert.Equal(25, app.cmbDN.Items.Count)
            app.cmbDN.SelectedItem = 160
            Assert.Equal("Diámetro interior (mm): 141", app.lblDint.Text)
            Assert.Equal("Serie: PE100 SDR 17 PN10", app.lblSerie.Text)
            Assert.Equal("PN: 10", app.lblPN.Text)
            Assert.Equal("Rugosidad (mm): " & 0.003 & " / " & 0.015 & " / " & 0.04, app.lblRugosidad.Text)

            ' PVC-O DN 900 has an inner diameter below 900, and its series text no trailing space.
            EligeTubo(app, "PVC-O -- PN20 (Clase 500 C=1,4)", 900)
            ' CStr(d_dint) in the label and & on a Double here use the same current culture, so
            ' the decimal separator matches on any machine.
            Assert.Equal("Diámetro interior (mm): " & 851.4, app.lblDint.Text)
            EligeTubo(app, "PVC-O -- PN25 (Clase 500 C=1,4)", 900)
            Assert.Equal("Diámetro interior (mm): " & 838.2, app.lblDint.Text)
            Assert.Equal("Serie: PVC-O  Clase 500 PN25", app.lblSerie.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CaudalOVelocidad_SeCalculaElOtroConElDiametroInterior()
        Using app As New FormApp()
            app.Show()
            EligeTubo(app, "PE100 -- SDR 17 -- PN10", 160)
            app.txtCaudal.Text = "50"
            ' Q = 50 m³/h through 141 mm: 0.013889 m³/s / 0.0156145 m² = 0.88949 m/s, formatted
            ' "0.###" as 0.889.
            Assert.Equal(0.889, CDbl(app.txtVelocidad.Text))

            app.txtCaudal.Text = ""
            ' Clearing txtCaudal first blanks txtVelocidad; typing here makes txtVelocidad the
            ' field the user wrote.
            app.txtVelocidad.Text = "1"
            Assert.Equal(56.212, CDbl(app.txtCaudal.Text))

            ' A new DN recomputes what the user did not type.
            app.cmbDN.SelectedItem = 200
            ' Because the user last wrote the velocity, the new DN recomputes the flow: 1 m/s
            ' through 176.2 mm gives 87.782 m³/h.
            Assert.Equal(87.782, CDbl(app.txtCaudal.Text))
        End Using
    End Sub

    <Fact>
    Public Sub AgregarTramo_AñadeFilasDeSeriesDistintasYLimpiaLasEntradas()
        Using app As New FormApp()
            app.Show()
            EligeTubo(app, "PE100 -- SDR 17 -- PN10", 160)
            app.txtCaudal.Text = "50"
            app.txtLongitud.Text = "120"
            app.AgregarTramo.PerformClick()

            ' A PVC-U segment given by its velocity.
            EligeTubo(app, "PVC-U -- SDR 26 -- PN10", 110)
            ' 1.2 m/s through 101.6 mm gives 35.0238 m³/h, shown as 35.024; AgregarTramo parses
            ' that text, so the row keeps 35.024 exactly.
            app.txtVelocidad.Text = "1.2"
            app.txtLongitud.Text = "80"
            app.AgregarTramo.PerformClick()
            ' Resetting the material also resets cmbDN, whose handler clears tramoActual and
            ' empties the labels.
            Assert.Equal(-1, app.cmbMaterial.SelectedIndex)
            Assert.Equal("", app.txtCaudal.Text & app.txtVelocidad.Text & app.txtLongitud.Text)
            Assert.Equal("Diámetro interior (mm): ", app.lblDint.Text)

            Assert.Equal(2, app.dgvTramos.Rows.Count)
            Dim fila1 = app.dgvTramos.Rows(0).Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value).ToArray()
            Assert.Equal(New Object() {"PE100 SDR 17 PN10", "160", 141.0, "10", 120.0, 50.0}, fila1.Take(6))
            ' The velocity cell is computed from the stored flow without rounding, so only three
            ' decimals are compared.
            Assert.Equal(0.889, CDbl(fila1(6)), 3)
            Assert.Equal(New Object() {0.003, 0.015, 0.04}, fila1.Skip(7))
            ' The Tag holds the Tramo itself, which GenerarInforme_Click reads back for the
            ' report.
            Dim tramo2 As Tramo = CType(app.dgvTramos.Rows(1).Tag, Tramo)
            Assert.Equal("PVC-U SDR 26 PN10", tramo2.Serie)
            Assert.Equal(101.6, tramo2.Dint)
            Assert.Equal(35.024, tramo2.Caudal)
        End Using
    End Sub

    <Fact>
    Public Sub AgregarTramo_RechazaLoQueFaltaYNoAñadeFila()
        Using app As New FormApp()
            app.Show()
            ' Single() requires each rejected click to show exactly one message.
            Dim agrega = Function() CierraMensajes(Sub() app.AgregarTramo.PerformClick()).Single()

            Assert.Contains("material", agrega())
            app.cmbMaterial.SelectedItem = "PE100 -- SDR 17 -- PN10"
            Assert.Contains("DN", agrega())
            app.cmbDN.SelectedItem = 160
            app.txtCaudal.Text = "50"
            ' The flow is already valid, so the length message is the first one missing for each
            ' of these inputs.
            For Each longitud In {"", "abc", "0"}
                app.txtLongitud.Text = longitud
                Assert.Contains("longitud", agrega())
            Next
            app.txtLongitud.Text = "100"
            app.txtCaudal.Text = ""
            Assert.Contains("caudal", agrega())
            Assert.Equal(0, app.dgvTramos.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ElegirDN_VuelveALaTablaPlasticaTrasEquivalente()
        Using app As New FormApp()
            app.Show()
            EligeTubo(app, "PE100 -- SDR 17 -- PN10", 160)
            ' Equivalente leaves Matriz on the steel table; the DN handler picks the plastic table
            ' again before Dint, so DN 200 reads the PE100 row.
            Equivalente(160, "acero")
            app.cmbDN.SelectedItem = 200
            Assert.Equal("Serie: PE100 SDR 17 PN10", app.lblSerie.Text)
            Assert.Equal(176.2, d_dint)
        End Using
    End Sub

End Class

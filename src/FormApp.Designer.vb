<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormApp
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        GroupBox1 = New GroupBox()
        Label1 = New Label()
        cmbMaterial = New ComboBox()
        Label2 = New Label()
        cmbDN = New ComboBox()
        lblSerie = New Label()
        lblDint = New Label()
        lblPN = New Label()
        lblRugosidad = New Label()
        Label3 = New Label()
        txtCaudal = New TextBox()
        Label4 = New Label()
        txtVelocidad = New TextBox()
        Label5 = New Label()
        txtLongitud = New TextBox()
        AgregarTramo = New Button()
        dgvTramos = New DataGridView()
        GroupBox2 = New GroupBox()
        rbDiametroNominal = New RadioButton()
        rbDiametroInterior = New RadioButton()
        Label6 = New Label()
        txtRendimiento = New TextBox()
        Label7 = New Label()
        txtPrecioKw = New TextBox()
        Label8 = New Label()
        txtHoras = New TextBox()
        GenerarInforme = New Button()
        CType(dgvTramos, ComponentModel.ISupportInitialize).BeginInit()
        GroupBox1.SuspendLayout()
        GroupBox2.SuspendLayout()
        SuspendLayout()
        ' 
        ' GroupBox1
        ' 
        GroupBox1.Controls.Add(Label1)
        GroupBox1.Controls.Add(cmbMaterial)
        GroupBox1.Controls.Add(Label2)
        GroupBox1.Controls.Add(cmbDN)
        GroupBox1.Controls.Add(lblSerie)
        GroupBox1.Controls.Add(lblDint)
        GroupBox1.Controls.Add(lblPN)
        GroupBox1.Controls.Add(lblRugosidad)
        GroupBox1.Controls.Add(Label3)
        GroupBox1.Controls.Add(txtCaudal)
        GroupBox1.Controls.Add(Label4)
        GroupBox1.Controls.Add(txtVelocidad)
        GroupBox1.Controls.Add(Label5)
        GroupBox1.Controls.Add(txtLongitud)
        GroupBox1.Controls.Add(AgregarTramo)
        GroupBox1.Controls.Add(dgvTramos)
        GroupBox1.Location = New Point(10, 10)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New Size(980, 390)
        GroupBox1.TabIndex = 0
        GroupBox1.TabStop = False
        GroupBox1.Text = "1. Tramos de tubería (circuito más desfavorable)"
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Location = New Point(15, 25)
        Label1.Name = "Label1"
        Label1.Text = "Material"
        ' 
        ' cmbMaterial
        ' 
        cmbMaterial.DropDownStyle = ComboBoxStyle.DropDownList
        cmbMaterial.Items.AddRange(New Object() {"PVC-U -- SDR 41 -- PN6", "PVC-U -- SDR 33 -- PN8", "PVC-U -- SDR 21 -- PN12.5", "PVC-U -- SDR 26 -- PN10", "PVC-U -- SDR 17 -- PN16", "PVC-U -- SDR 13.6 -- PN20", "PVC-U -- SDR 11 -- PN25", "PVC-O -- Riego -- PN6 (Clase 315 C=1,6)", "PVC-O -- PN12,5 (Clase 500 C=1,4)", "PVC-O -- PN16 (Clase 500 C=1,4)", "PVC-O -- PN20 (Clase 500 C=1,4)", "PVC-O -- PN25 (Clase 500 C=1,4)", "PE100 -- SDR 26 -- PN6", "PE100 -- SDR 21 -- PN8", "PE100 -- SDR 17 -- PN10", "PE100 -- SDR 13.6 -- PN12.5", "PE100 -- SDR 11 -- PN16", "PE100 -- SDR 9 -- PN20", "PE100 -- SDR 7.4 -- PN25", "PRFV SN 5000 PN 6", "PRFV SN 5000 PN 10", "PRFV SN 5000 PN 16", "PRFV SN 5000 PN 20", "PRFV SN 5000 PN 25", "PRFV SN 10000 PN 6", "PRFV SN 10000 PN 10", "PRFV SN 10000 PN 16", "PRFV SN 10000 PN 20", "PRFV SN 10000 PN 25"})
        cmbMaterial.Location = New Point(15, 43)
        cmbMaterial.Name = "cmbMaterial"
        cmbMaterial.Size = New Size(290, 23)
        cmbMaterial.TabIndex = 1
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Location = New Point(320, 25)
        Label2.Name = "Label2"
        Label2.Text = "DN"
        ' 
        ' cmbDN
        ' 
        cmbDN.DropDownStyle = ComboBoxStyle.DropDownList
        cmbDN.Location = New Point(320, 43)
        cmbDN.Name = "cmbDN"
        cmbDN.Size = New Size(90, 23)
        cmbDN.TabIndex = 2
        ' 
        ' lblSerie
        ' 
        lblSerie.AutoSize = True
        lblSerie.Location = New Point(430, 25)
        lblSerie.Name = "lblSerie"
        lblSerie.Text = "Serie:"
        ' 
        ' lblDint
        ' 
        lblDint.AutoSize = True
        lblDint.Location = New Point(430, 47)
        lblDint.Name = "lblDint"
        lblDint.Text = "Diámetro interior (mm):"
        ' 
        ' lblPN
        ' 
        lblPN.AutoSize = True
        lblPN.Location = New Point(680, 25)
        lblPN.Name = "lblPN"
        lblPN.Text = "PN:"
        ' 
        ' lblRugosidad
        ' 
        lblRugosidad.AutoSize = True
        lblRugosidad.Location = New Point(680, 47)
        lblRugosidad.Name = "lblRugosidad"
        lblRugosidad.Text = "Rugosidad (mm):"
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.Location = New Point(15, 80)
        Label3.Name = "Label3"
        Label3.Text = "Caudal (m³/h)"
        ' 
        ' txtCaudal
        ' 
        txtCaudal.Location = New Point(15, 98)
        txtCaudal.Name = "txtCaudal"
        txtCaudal.Size = New Size(100, 23)
        txtCaudal.TabIndex = 3
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.Location = New Point(130, 80)
        Label4.Name = "Label4"
        Label4.Text = "o velocidad (m/s)"
        ' 
        ' txtVelocidad
        ' 
        txtVelocidad.Location = New Point(130, 98)
        txtVelocidad.Name = "txtVelocidad"
        txtVelocidad.Size = New Size(100, 23)
        txtVelocidad.TabIndex = 4
        ' 
        ' Label5
        ' 
        Label5.AutoSize = True
        Label5.Location = New Point(245, 80)
        Label5.Name = "Label5"
        Label5.Text = "Longitud (m)"
        ' 
        ' txtLongitud
        ' 
        txtLongitud.Location = New Point(245, 98)
        txtLongitud.Name = "txtLongitud"
        txtLongitud.Size = New Size(100, 23)
        txtLongitud.TabIndex = 5
        ' 
        ' AgregarTramo
        ' 
        AgregarTramo.Location = New Point(365, 95)
        AgregarTramo.Name = "AgregarTramo"
        AgregarTramo.Size = New Size(120, 29)
        AgregarTramo.TabIndex = 6
        AgregarTramo.Text = "Agregar tramo"
        AgregarTramo.UseVisualStyleBackColor = True
        ' 
        ' dgvTramos
        ' 
        dgvTramos.AllowUserToAddRows = False
        dgvTramos.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        dgvTramos.Location = New Point(15, 135)
        dgvTramos.Name = "dgvTramos"
        dgvTramos.ReadOnly = True
        dgvTramos.RowHeadersWidth = 25
        dgvTramos.Size = New Size(950, 240)
        dgvTramos.TabIndex = 7
        dgvTramos.ColumnCount = 10
        dgvTramos.Columns(0).HeaderText = "Serie"
        dgvTramos.Columns(0).Width = 190
        dgvTramos.Columns(1).HeaderText = "DN"
        dgvTramos.Columns(2).HeaderText = "Dint (mm)"
        dgvTramos.Columns(3).HeaderText = "PN"
        dgvTramos.Columns(4).HeaderText = "Longitud (m)"
        dgvTramos.Columns(5).HeaderText = "Caudal (m³/h)"
        dgvTramos.Columns(6).HeaderText = "Velocidad (m/s)"
        dgvTramos.Columns(6).DefaultCellStyle.Format = "0.00"
        dgvTramos.Columns(7).HeaderText = "Rugosidad 1 (mm)"
        dgvTramos.Columns(8).HeaderText = "Rugosidad 2 (mm)"
        dgvTramos.Columns(9).HeaderText = "Rugosidad 3 (mm)"
        ' 
        ' GroupBox2
        ' 
        GroupBox2.Controls.Add(rbDiametroNominal)
        GroupBox2.Controls.Add(rbDiametroInterior)
        GroupBox2.Controls.Add(Label6)
        GroupBox2.Controls.Add(txtRendimiento)
        GroupBox2.Controls.Add(Label7)
        GroupBox2.Controls.Add(txtPrecioKw)
        GroupBox2.Controls.Add(Label8)
        GroupBox2.Controls.Add(txtHoras)
        GroupBox2.Location = New Point(10, 410)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New Size(980, 140)
        GroupBox2.TabIndex = 8
        GroupBox2.TabStop = False
        GroupBox2.Text = "2. Parámetros de la instalación"
        ' 
        ' rbDiametroNominal
        ' 
        rbDiametroNominal.AutoSize = True
        rbDiametroNominal.Checked = True
        rbDiametroNominal.Location = New Point(15, 25)
        rbDiametroNominal.Name = "rbDiametroNominal"
        rbDiametroNominal.TabIndex = 9
        rbDiametroNominal.Text = "a) Equivalencia entre los diámetros nominales comerciales de acero, fundición y hormigón y los plásticos"
        ' 
        ' rbDiametroInterior
        ' 
        rbDiametroInterior.AutoSize = True
        rbDiametroInterior.Location = New Point(15, 50)
        rbDiametroInterior.Name = "rbDiametroInterior"
        rbDiametroInterior.TabIndex = 10
        rbDiametroInterior.Text = "b) Equivalencia por el diámetro interior, para una velocidad y una pérdida de carga similares"
        ' 
        ' Label6
        ' 
        Label6.AutoSize = True
        Label6.Location = New Point(15, 85)
        Label6.Name = "Label6"
        Label6.Text = "Rendimiento de la bomba (%)"
        ' 
        ' txtRendimiento
        ' 
        txtRendimiento.Location = New Point(15, 103)
        txtRendimiento.Name = "txtRendimiento"
        txtRendimiento.Size = New Size(100, 23)
        txtRendimiento.TabIndex = 11
        ' 
        ' Label7
        ' 
        Label7.AutoSize = True
        Label7.Location = New Point(230, 85)
        Label7.Name = "Label7"
        Label7.Text = "Precio del kWh (€/kWh)"
        ' 
        ' txtPrecioKw
        ' 
        txtPrecioKw.Location = New Point(230, 103)
        txtPrecioKw.Name = "txtPrecioKw"
        txtPrecioKw.Size = New Size(100, 23)
        txtPrecioKw.TabIndex = 12
        ' 
        ' Label8
        ' 
        Label8.AutoSize = True
        Label8.Location = New Point(445, 85)
        Label8.Name = "Label8"
        Label8.Text = "Horas de funcionamiento anuales (h/a)"
        ' 
        ' txtHoras
        ' 
        txtHoras.Location = New Point(445, 103)
        txtHoras.Name = "txtHoras"
        txtHoras.Size = New Size(100, 23)
        txtHoras.TabIndex = 13
        ' 
        ' GenerarInforme
        ' 
        GenerarInforme.Location = New Point(10, 560)
        GenerarInforme.Name = "GenerarInforme"
        GenerarInforme.Size = New Size(200, 32)
        GenerarInforme.TabIndex = 14
        GenerarInforme.Text = "3. Generar informe"
        GenerarInforme.UseVisualStyleBackColor = True
        ' 
        ' FormApp
        ' 
        AutoScaleMode = AutoScaleMode.None
        ClientSize = New Size(1000, 602)
        Controls.Add(GroupBox1)
        Controls.Add(GroupBox2)
        Controls.Add(GenerarInforme)
        FormBorderStyle = FormBorderStyle.FixedSingle
        MaximizeBox = False
        Name = "FormApp"
        StartPosition = FormStartPosition.CenterScreen
        Text = "EfiTub v1.0"
        CType(dgvTramos, ComponentModel.ISupportInitialize).EndInit()
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        ResumeLayout(False)
    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents cmbMaterial As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents cmbDN As ComboBox
    Friend WithEvents lblSerie As Label
    Friend WithEvents lblDint As Label
    Friend WithEvents lblPN As Label
    Friend WithEvents lblRugosidad As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents txtCaudal As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txtVelocidad As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents txtLongitud As TextBox
    Friend WithEvents AgregarTramo As Button
    Friend WithEvents dgvTramos As DataGridView
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents rbDiametroNominal As RadioButton
    Friend WithEvents rbDiametroInterior As RadioButton
    Friend WithEvents Label6 As Label
    Friend WithEvents txtRendimiento As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents txtPrecioKw As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents txtHoras As TextBox
    Friend WithEvents GenerarInforme As Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormInforme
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
        RichTextBox1 = New RichTextBox()
        ExportarPDF = New Button()
        SaveFileDialog1 = New SaveFileDialog()
        SuspendLayout()
        ' 
        ' RichTextBox1
        ' 
        RichTextBox1.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        RichTextBox1.BackColor = Color.White
        RichTextBox1.Location = New Point(5, 5)
        RichTextBox1.Name = "RichTextBox1"
        RichTextBox1.ReadOnly = True
        RichTextBox1.Size = New Size(890, 610)
        RichTextBox1.TabIndex = 0
        RichTextBox1.Text = ""
        ' 
        ' ExportarPDF
        ' 
        ExportarPDF.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        ExportarPDF.Location = New Point(5, 622)
        ExportarPDF.Name = "ExportarPDF"
        ExportarPDF.Size = New Size(140, 29)
        ExportarPDF.TabIndex = 1
        ExportarPDF.Text = "Exportar a PDF"
        ExportarPDF.UseVisualStyleBackColor = True
        ' 
        ' SaveFileDialog1
        ' 
        SaveFileDialog1.DefaultExt = "pdf"
        SaveFileDialog1.Filter = "PDF (*.pdf)|*.pdf"
        ' 
        ' FormInforme
        ' 
        AutoScaleMode = AutoScaleMode.None
        ClientSize = New Size(900, 656)
        Controls.Add(RichTextBox1)
        Controls.Add(ExportarPDF)
        Name = "FormInforme"
        StartPosition = FormStartPosition.CenterScreen
        Text = "EfiTub - Informe de resultados"
        ResumeLayout(False)
    End Sub

    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents ExportarPDF As Button
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
End Class

Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop

''' <summary>
''' Turns an RTF file into a PDF through a Word instance, telling the user of the outcome with a
''' message box and returning whether it worked.
''' </summary>
Public Class RtfToPdfConverter

    ' Función para convertir RTF a PDF usando Microsoft Office Interop Word
    Public Shared Function ConvertRtfToPdf(rtfFilePath As String, pdfFilePath As String) As Boolean
        ' Declared outside the Try so the Finally block can reach them; while still Nothing, the
        ' cleanup skips what was never created.
        Dim wordApp As Word.Application = Nothing
        Dim doc As Word.Document = Nothing
        ' True once the Try block has closed the document and quit Word, so the Finally block
        ' only releases them: a second Close or Quit would throw and skip the release.
        Dim cerrados As Boolean = False

        Try
            ' Crear una nueva instancia de la aplicación Word
            wordApp = New Word.Application()
            ' If opening fails, Word is already running, so the Finally block still has to quit
            ' it.
            doc = wordApp.Documents.Open(rtfFilePath)

            ' Exportar el documento a PDF
            doc.ExportAsFixedFormat(pdfFilePath, Word.WdExportFormat.wdExportFormatPDF)

            ' Pequeña pausa para asegurar la conversión completa
            System.Threading.Thread.Sleep(1000)

            ' Cerrar el documento y la aplicación
            doc.Close(False)
            wordApp.Quit()
            cerrados = True

            ' Notificar al usuario sobre el éxito
            MessageBox.Show("El PDF se guardó correctamente en: " & pdfFilePath, "Éxito", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Retornar verdadero si la conversión fue exitosa
            Return True
        Catch ex As COMException
            ' Manejar errores de COM (problemas con Word o conversión)
            MessageBox.Show("Error: Microsoft Word no está instalado o no se pudo iniciar.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Every COM failure, including one during the export, gets this same message.
            Return False
        Catch ex As Exception
            ' Manejar cualquier otro error general
            MessageBox.Show("Error en la conversión: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Finally
            ' Código de limpieza para liberar los recursos del sistema
            If Not doc Is Nothing Then
                ' Each object has its own Try, so a failure closing the document does not stop
                ' Word from being released.
                Try
                    If Not cerrados Then doc.Close(False)
                    Marshal.ReleaseComObject(doc)
                Catch
                    ' Error al cerrar el documento, continuamos para liberar el recurso
                End Try
                doc = Nothing
            End If

            If Not wordApp Is Nothing Then
                Try
                    If Not cerrados Then wordApp.Quit()
                    Marshal.ReleaseComObject(wordApp)
                Catch
                    ' Error al cerrar Word, continuamos para liberar el recurso
                End Try
                wordApp = Nothing
            End If

            ' Forzar la recolección de basura para limpiar cualquier recurso no gestionado
            System.GC.Collect()
            ' Collecting and then waiting on finalizers lets leftover COM wrappers be finalized
            ' before the method returns.
            System.GC.WaitForPendingFinalizers()
        End Try
    End Function

End Class

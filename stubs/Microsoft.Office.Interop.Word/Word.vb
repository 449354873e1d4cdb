' STAND-IN for Microsoft.Office.Interop.Word: Word itself is not on this machine. Only the members
' that RtfToPdfConverter calls are here. The export is handed on to LibreOffice
' (soffice --headless --convert-to pdf); when soffice cannot be started, or writes no PDF, a
' COMException is thrown, as Word's interop does when Word is missing or fails.
Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.InteropServices

Public Enum WdExportFormat
    wdExportFormatPDF = 17
End Enum

Public Class Application
    Public ReadOnly Property Documents As New Documents()

    Public Sub Quit()
    End Sub
End Class

Public Class Documents
    Public Function Open(FileName As Object) As Document
        Return New Document(CStr(FileName))
    End Function
End Class

Public Class Document
    Private ReadOnly ruta As String

    Friend Sub New(ruta As String)
        Me.ruta = ruta
    End Sub

    Public Sub ExportAsFixedFormat(OutputFileName As String, ExportFormat As WdExportFormat)
        ' soffice names its output after the input file, so it writes into a folder of its own and
        ' the PDF is then moved to the path asked for.
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(carpeta)
        Try
            Dim inicio As New ProcessStartInfo("soffice", "--headless --convert-to pdf --outdir """ & carpeta & """ """ & ruta & """")
            inicio.UseShellExecute = False
            Using proceso As Process = Process.Start(inicio)
                proceso.WaitForExit()
            End Using
            Dim pdf As String = Path.Combine(carpeta, Path.GetFileNameWithoutExtension(ruta) & ".pdf")
            If Not File.Exists(pdf) Then Throw New COMException("soffice did not write " & pdf)
            File.Copy(pdf, OutputFileName, True)
        Catch ex As ComponentModel.Win32Exception
            Throw New COMException("soffice could not be started: " & ex.Message)
        Finally
            Directory.Delete(carpeta, True)
        End Try
    End Sub

    Public Sub Close(Optional SaveChanges As Object = Nothing)
    End Sub
End Class

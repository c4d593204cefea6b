' Stand-in for the receipt printer, reached on Windows through the spooler (winspool.drv), which
' Mono lacks. Each document's raw bytes go unchanged to a file named after the printer in the
' spool folder: the QUATATIA_SPOOL environment variable, else the temp folder.
Imports System.IO

Public Class RawPrinterHelper
    Private _document As FileStream

    Private Shared ReadOnly Property SpoolFolder As String
        Get
            Dim folder As String = Environment.GetEnvironmentVariable("QUATATIA_SPOOL")
            If String.IsNullOrEmpty(folder) Then folder = Path.GetTempPath()
            Return folder
        End Get
    End Property

    ''' <summary>
    ''' Starts a new document for the printer, replacing the last one it printed.
    ''' </summary>
    Public Sub OpenPrint(ByVal printerName As String)
        Directory.CreateDirectory(SpoolFolder)
        _document = New FileStream(Path.Combine(SpoolFolder, If(printerName, "") & ".prn"), FileMode.Create)
    End Sub

    Public Sub SendStringToPrinter(ByVal printerName As String, ByVal text As String)
        Dim bytes() As Byte = System.Text.Encoding.GetEncoding(28591).GetBytes(text)
        _document.Write(bytes, 0, bytes.Length)
    End Sub

    Public Sub ClosePrint()
        _document.Close()
    End Sub
End Class

' Stand-in for the Windows spooler's raw printing: it hands the file to CUPS with "lp -o raw".
Namespace weldetra
    ''' <summary>
    ''' Sends raw printer data (label code such as ZPL) unchanged to a printer. Printers here are
    ''' CUPS queues, so the data goes to the named queue with "lp -o raw".
    ''' </summary>
    Public Class RawPrinterHelper

        Public Shared Function SendFileToPrinter(ByVal szPrinterName As String, ByVal szFileName As String) As Boolean
            Dim psi As New ProcessStartInfo("lp", "-d """ & szPrinterName & """ -o raw """ & szFileName & """")
            psi.UseShellExecute = False
            Using p As Process = Process.Start(psi)
                p.WaitForExit()
                Return p.ExitCode = 0
            End Using
        End Function

        Public Shared Function SendStringToPrinter(ByVal szPrinterName As String, ByVal szString As String) As Boolean
            Dim tmpFile As String = IO.Path.GetTempFileName()
            IO.File.WriteAllText(tmpFile, szString, Text.Encoding.GetEncoding(1252))
            Try
                Return SendFileToPrinter(szPrinterName, tmpFile)
            Finally
                IO.File.Delete(tmpFile)
            End Try
        End Function
    End Class
End Namespace

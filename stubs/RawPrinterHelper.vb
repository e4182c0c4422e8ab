' Stand-in for the helper that sends raw bytes through the Windows spooler DLL, which cannot be had
' here. It hands the bytes, one a character and unchanged, to CUPS as a raw job (lp -d NAME -o raw).
Public Class RawPrinterHelper
    Public Shared Function SendStringToPrinter(ByVal szPrinterName As String, ByVal szString As String) As Boolean
        Dim inicio As New Diagnostics.ProcessStartInfo("lp", "-d """ & szPrinterName & """ -o raw")
        inicio.UseShellExecute = False
        inicio.RedirectStandardInput = True
        inicio.RedirectStandardOutput = True
        Using lp As Diagnostics.Process = Diagnostics.Process.Start(inicio)
            Dim bytes() As Byte = Text.Encoding.GetEncoding(28591).GetBytes(szString)
            lp.StandardInput.BaseStream.Write(bytes, 0, bytes.Length)
            lp.StandardInput.Close()
            lp.WaitForExit()
            Return lp.ExitCode = 0
        End Using
    End Function
End Class

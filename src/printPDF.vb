' Sends a PDF file to the Windows default printer by starting AcroRd32.exe with its /t switch,
' then blocks the calling thread until that process exits or is killed. The printer name comes
' from a fresh PrintDocument, and a missing default printer or an exception while launching ends
' in a message box rather than reaching the caller.
Imports System.Threading
Imports System.Diagnostics
Imports System.Security.Permissions
Imports Microsoft.Win32

Module printPDF
        Private Sub printPDF(ByVal strPolkuJaTiedosto As String)
            Dim strPrinterName As String
            Dim strFileToPrint As String
            Dim strPrintLaunchExecutable As String
            Dim prcCommandLine As System.Diagnostics.Process
            Dim shtTimeOutCount As Short
            Dim cfg As System.Drawing.Printing.PrintDocument
            Dim DefaultPrinter As String
            Dim psiStartInfo As System.Diagnostics.ProcessStartInfo
            cfg = New System.Drawing.Printing.PrintDocument
            DefaultPrinter = cfg.PrinterSettings.PrinterName
            ' A failure, such as Reader not starting or no default printer, is shown to the user.
            Try
                If cfg.PrinterSettings.IsValid Then
                    strPrinterName = DefaultPrinter.Trim
                    strPrintLaunchExecutable = "AcroRd32.exe"
                    strFileToPrint = strPolkuJaTiedosto
                    ' File and printer are each wrapped in double quotes so names with spaces stay
                    ' single arguments, as in /t "C:\a b.pdf" "Office Printer".
                    psiStartInfo = New System.Diagnostics.ProcessStartInfo(strPrintLaunchExecutable, "/t """ & strFileToPrint & """ """ & strPrinterName & """")

                    prcCommandLine = New System.Diagnostics.Process
                    prcCommandLine.StartInfo = psiStartInfo
                    prcCommandLine.Start()
                    ' The window is asked to close right after start and again on every poll; the
                    ' wait ends only when the process exits or after 100 polls of 5 seconds, about
                    ' 500 seconds, when it is killed.
                    prcCommandLine.CloseMainWindow()
                    shtTimeOutCount = 0
                    If prcCommandLine.HasExited = False Then
                        Do While prcCommandLine.HasExited = False
                            System.Threading.Thread.Sleep(5000) '//5 seconds
                            prcCommandLine.CloseMainWindow()
                            shtTimeOutCount = shtTimeOutCount + 1
                            If shtTimeOutCount >= 100 Then '//if it takes over 8 minutes to print something is wrong…Kill the Acrobat Application
                                prcCommandLine.Kill()
                                Exit Do
                            End If
                        Loop
                    End If
                    ' Close and Dispose release only this Process object's resources; they do not
                    ' stop the program if it is still running.
                    prcCommandLine.Close()
                    prcCommandLine.Dispose()
                    prcCommandLine = Nothing
                    psiStartInfo = Nothing
                Else
                    MessageBox.Show("Oletustulostin puuttuu, tulostus ei onnistunut.", "printPDF")
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, "printPDF")
            End Try
    End Sub
End Module

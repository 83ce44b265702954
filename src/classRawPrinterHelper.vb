' Sends text to a Windows printer through the spooler's raw data type, so the printer gets the
' bytes unchanged. SendStringToPrinter copies the text into unmanaged memory as ANSI bytes and
' hands that buffer to SendBytesToPrinter. SendBytesToPrinter opens the printer, starts a document
' and a page, and writes the buffer. It then ends the page and the document and closes the
' printer, in reverse order, undoing only the steps that succeeded.
Imports System.Runtime.InteropServices

''' <summary>
''' Sends text (label printer commands such as ZPL) to a Windows printer as it is, past the
''' printer driver, through the spooler's raw data type.
''' </summary>
Friend Class classRawPrinterHelper

    ''' <summary>
    ''' Sequential layout with Unicode strings matches the level-1 document info that
    ''' StartDocPrinterW reads, so the field order must stay as it is.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Unicode)>
    Private Class DOCINFOW
        <MarshalAs(UnmanagedType.LPWStr)> Public pDocName As String
        <MarshalAs(UnmanagedType.LPWStr)> Public pOutputFile As String
        <MarshalAs(UnmanagedType.LPWStr)> Public pDataType As String
    End Class

    <DllImport("winspool.drv", EntryPoint:="OpenPrinterW", SetLastError:=True, CharSet:=CharSet.Unicode)>
    Private Shared Function OpenPrinter(ByVal pPrinterName As String, ByRef phPrinter As IntPtr, ByVal pDefault As IntPtr) As Boolean
    End Function

    <DllImport("winspool.drv", EntryPoint:="ClosePrinter", SetLastError:=True)>
    Private Shared Function ClosePrinter(ByVal hPrinter As IntPtr) As Boolean
    End Function

    <DllImport("winspool.drv", EntryPoint:="StartDocPrinterW", SetLastError:=True, CharSet:=CharSet.Unicode)>
    Private Shared Function StartDocPrinter(ByVal hPrinter As IntPtr, ByVal Level As Integer, <[In]> ByVal pDocInfo As DOCINFOW) As Boolean
    End Function

    <DllImport("winspool.drv", EntryPoint:="EndDocPrinter", SetLastError:=True)>
    Private Shared Function EndDocPrinter(ByVal hPrinter As IntPtr) As Boolean
    End Function

    <DllImport("winspool.drv", EntryPoint:="StartPagePrinter", SetLastError:=True)>
    Private Shared Function StartPagePrinter(ByVal hPrinter As IntPtr) As Boolean
    End Function

    <DllImport("winspool.drv", EntryPoint:="EndPagePrinter", SetLastError:=True)>
    Private Shared Function EndPagePrinter(ByVal hPrinter As IntPtr) As Boolean
    End Function

    <DllImport("winspool.drv", EntryPoint:="WritePrinter", SetLastError:=True)>
    Private Shared Function WritePrinter(ByVal hPrinter As IntPtr, ByVal pBytes As IntPtr, ByVal dwCount As Integer, ByRef dwWritten As Integer) As Boolean
    End Function

    ''' <summary>Sends the bytes as one raw document; True when the printer took them all.</summary>
    Friend Shared Function SendBytesToPrinter(ByVal PrinterName As String, ByVal pBytes As IntPtr, ByVal dwCount As Integer) As Boolean
        Dim hPrinter As IntPtr = IntPtr.Zero
        Dim dwWritten As Integer = 0
        Dim uspjeh As Boolean = False
        ' pOutputFile stays Nothing, so the job goes to the printer rather than to a file.
        Dim di As New DOCINFOW With {.pDocName = "LineWin RAW", .pDataType = "RAW"}
        If OpenPrinter(PrinterName.Normalize(), hPrinter, IntPtr.Zero) Then
            If StartDocPrinter(hPrinter, 1, di) Then
                If StartPagePrinter(hPrinter) Then
                    ' Success needs both the call and the full count; writing 80 of 100 bytes
                    ' gives False.
                    uspjeh = WritePrinter(hPrinter, pBytes, dwCount, dwWritten) AndAlso dwWritten = dwCount
                    EndPagePrinter(hPrinter)
                End If
                ' Each End or Close call runs only when its matching start or open call returned
                ' True.
                EndDocPrinter(hPrinter)
            End If
            ClosePrinter(hPrinter)
        End If
        Return uspjeh
    End Function

    ''' <summary>Sends the text (one byte per character of the ANSI code page) to the printer.</summary>
    Friend Shared Function SendStringToPrinter(ByVal PrinterName As String, ByVal Tekst As String) As Boolean
        ' Length counts characters, which matches the bytes only when each character becomes one
        ' ANSI byte.
        Dim dwCount As Integer = Tekst.Length
        Dim pBytes As IntPtr = Marshal.StringToCoTaskMemAnsi(Tekst)
        Try
            Return SendBytesToPrinter(PrinterName, pBytes, dwCount)
        Finally
            ' The Finally block frees the unmanaged copy even when sending throws.
            Marshal.FreeCoTaskMem(pBytes)
        End Try
    End Function

End Class

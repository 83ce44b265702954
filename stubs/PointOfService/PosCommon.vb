' Stand-in for POS for .NET (Microsoft.PointOfService), which is not to be had here. Only the
' members that LineWin calls are present; no real device is driven.

Namespace Microsoft.PointOfService

    ''' <summary>
    ''' What every device has: it is claimed for this program, enabled, and released again.
    ''' </summary>
    Public MustInherit Class PosCommon
        Private _claimed As Boolean
        Private _deviceEnabled As Boolean

        ''' <summary>
        ''' Claims the device for this program. No other program shares these stand-ins, so the
        ''' claim is granted at once and the timeout is not waited for.
        ''' </summary>
        Public Sub Claim(timeout As Integer)
            _claimed = True
        End Sub

        Public Property DeviceEnabled As Boolean
            Get
                Return _deviceEnabled
            End Get
            Set(value As Boolean)
                _deviceEnabled = value
            End Set
        End Property

        ''' <summary>
        ''' Gives the claim up; the device is disabled with it.
        ''' </summary>
        Public Sub Open()
        End Sub

        Public Sub Close()
            Release()
        End Sub

        Public Sub Release()
            _deviceEnabled = False
            _claimed = False
        End Sub
    End Class

    ''' <summary>
    ''' The stations of a receipt printer that the program prints on.
    ''' </summary>
    Public Enum PrinterStation
        Receipt
    End Enum

    ''' <summary>
    ''' A receipt printer. What it is sent to print is appended to the text file
    ''' PosPrinter_<logical name>.txt in the temporary folder, which stands for the paper.
    ''' </summary>
    Public Class PosPrinter
        Inherits PosCommon

        Private ReadOnly _logicalName As String

        Friend Sub New(logicalName As String)
            _logicalName = logicalName
        End Sub

        ''' <summary>
        ''' Prints the text on the station; the printer must be open, claimed and enabled.
        ''' </summary>
        Public Sub PrintNormal(station As PrinterStation, data As String)
            If Not DeviceEnabled Then Throw New InvalidOperationException("The printer is not enabled.")
            IO.File.AppendAllText(IO.Path.Combine(IO.Path.GetTempPath(), "PosPrinter_" & _logicalName & ".txt"), data)
        End Sub
    End Class

    ''' <summary>
    ''' A bar-code scanner. The program holds one (POSForm) but reads nothing from it, so the
    ''' stand-in has no data member.
    ''' </summary>
    Public Class Scanner
        Inherits PosCommon
    End Class

    ''' <summary>
    ''' A weighing scale.
    ''' </summary>
    Public Class Scale
        Inherits PosCommon

        ''' <summary>
        ''' The weight on the scale: the value "Weight" of the registry key of OPOS scales
        ''' (HKEY_LOCAL_MACHINE\SOFTWARE\OLEforRetail\ServiceOPOS\Scale), which a run or a test
        ''' sets; 0 when it is not set. The timeout is not waited for.
        ''' </summary>
        Public Function ReadWeight(timeout As Integer) As Decimal
            Using key = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(PosExplorer.OposKey & "Scale")
                If key Is Nothing Then Return 0D
                Dim weight = key.GetValue("Weight")
                If weight Is Nothing Then Return 0D
                Return Decimal.Parse(CStr(weight), Globalization.CultureInfo.InvariantCulture)
            End Using
        End Function
    End Class

End Namespace

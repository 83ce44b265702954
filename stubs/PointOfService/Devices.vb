' Stand-in for POS for .NET (Microsoft.PointOfService), which is not to be had here. Only the
' members that LineWin calls are present; no real device is driven.
'
' The devices are the ones registered for OPOS on this machine: every subkey of
' HKEY_LOCAL_MACHINE\SOFTWARE\OLEforRetail\ServiceOPOS\<device class> (POSPrinter, Scale, ...) is
' one device. The subkey's name is its logical name, its default value the service object name,
' and its value "Description" the description. Under Mono the registry is kept in files, so a run
' or a test registers a device by writing those keys (Mono keeps key names in lower case).

Namespace Microsoft.PointOfService

    ''' <summary>
    ''' The kinds of device that the program asks for.
    ''' </summary>
    Public Enum DeviceType
        PosPrinter
    End Enum

    ''' <summary>
    ''' The kinds of service object that the program asks for.
    ''' </summary>
    Public Enum DeviceCompatibilities
        Opos
    End Enum

    ''' <summary>
    ''' Lists the devices of one kind that are registered on this machine.
    ''' </summary>
    Public Class PosExplorer

        Friend Const OposKey As String = "SOFTWARE\OLEforRetail\ServiceOPOS\"

        ''' <summary>
        ''' Every device of the given kind registered for OPOS, in the order of their names. An
        ''' absent key gives an empty collection.
        ''' </summary>
        Public Function GetDevices(type As DeviceType, compatibility As DeviceCompatibilities) As DeviceCollection
            Dim devices As New DeviceCollection
            Using classKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(OposKey & OposClass(type))
                If classKey IsNot Nothing Then
                    Dim names = classKey.GetSubKeyNames()
                    Array.Sort(names, StringComparer.OrdinalIgnoreCase)
                    For Each name In names
                        Using deviceKey = classKey.OpenSubKey(name)
                            devices.Add(New DeviceInfo(New String() {name},
                                                       CStr(If(deviceKey.GetValue(""), "")),
                                                       CStr(If(deviceKey.GetValue("Description"), ""))))
                        End Using
                    Next
                End If
            End Using
            Return devices
        End Function

        ''' <summary>
        ''' The registered device of the given kind and logical name (case is ignored), or Nothing.
        ''' </summary>
        Public Function GetDevice(type As DeviceType, logicalName As String) As DeviceInfo
            Dim devices = GetDevices(type, DeviceCompatibilities.Opos)
            For i As Integer = 0 To devices.Count - 1
                If String.Equals(devices(i).LogicalNames(0), logicalName, StringComparison.OrdinalIgnoreCase) Then Return devices(i)
            Next
            Return Nothing
        End Function

        ''' <summary>
        ''' The device object for a registered device; printers are the only kind listed.
        ''' </summary>
        Public Function CreateInstance(device As DeviceInfo) As PosCommon
            If device Is Nothing Then Throw New ArgumentNullException(NameOf(device))
            Return New PosPrinter(device.LogicalNames(0))
        End Function

        ''' <summary>
        ''' The name of the OPOS device class under which a kind of device is registered.
        ''' </summary>
        Private Shared Function OposClass(type As DeviceType) As String
            Select Case type
                Case DeviceType.PosPrinter
                    Return "POSPrinter"
            End Select
            Return type.ToString()
        End Function

    End Class

    ''' <summary>
    ''' The devices found by PosExplorer.GetDevices.
    ''' </summary>
    Public Class DeviceCollection
        Private ReadOnly items As New List(Of DeviceInfo)

        Friend Sub Add(device As DeviceInfo)
            items.Add(device)
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As DeviceInfo
            Get
                Return items(index)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' One registered device.
    ''' </summary>
    Public Class DeviceInfo
        Private ReadOnly _logicalNames As String()
        Private ReadOnly _serviceObjectName As String
        Private ReadOnly _description As String

        Friend Sub New(logicalNames As String(), serviceObjectName As String, description As String)
            _logicalNames = logicalNames
            _serviceObjectName = serviceObjectName
            _description = description
        End Sub

        Public ReadOnly Property LogicalNames As String()
            Get
                Return _logicalNames
            End Get
        End Property

        Public ReadOnly Property ServiceObjectName As String
            Get
                Return _serviceObjectName
            End Get
        End Property

        Public ReadOnly Property Description As String
            Get
                Return _description
            End Get
        End Property
    End Class

End Namespace

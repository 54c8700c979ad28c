' Stand-in for the WMI part of System.Management, which needs Windows' WMI service and which Mono
' leaves unimplemented. It answers a Win32_USBHub query with the USB devices of a folder laid out like
' Linux's /sys/bus/usb/devices (or the folder that IFLASH_USB_DEVICES names): a device is a subfolder
' holding idVendor and idProduct files, a root hub a folder named usbN.
Namespace System.Management

    Public Class ManagementObjectSearcher

        Public Sub New(ByVal queryString As String)
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim folder As String = Environment.GetEnvironmentVariable("IFLASH_USB_DEVICES")
            If String.IsNullOrEmpty(folder) Then folder = "/sys/bus/usb/devices"
            Dim devices As New List(Of ManagementObject)
            If Not Directory.Exists(folder) Then Return New ManagementObjectCollection(devices)
            For Each device As String In Directory.GetDirectories(folder).OrderBy(Function(d) d, StringComparer.Ordinal)
                Dim name As String = Path.GetFileName(device)
                Dim vendor As String = Path.Combine(device, "idVendor")
                Dim product As String = Path.Combine(device, "idProduct")
                If name.StartsWith("usb") Then
                    devices.Add(New ManagementObject("USB\ROOT_HUB\" & name))
                ElseIf File.Exists(vendor) And File.Exists(product) Then
                    devices.Add(New ManagementObject("USB\VID_" & File.ReadAllText(vendor).Trim().ToUpperInvariant() &
                                                     "&PID_" & File.ReadAllText(product).Trim().ToUpperInvariant() & "\" & name))
                End If
            Next
            Return New ManagementObjectCollection(devices)
        End Function

    End Class

    Public Class ManagementObjectCollection
        Inherits ObjectModel.ReadOnlyCollection(Of ManagementObject)

        Friend Sub New(ByVal devices As IList(Of ManagementObject))
            MyBase.New(devices)
        End Sub

    End Class

    Public Class ManagementObject
        Private ReadOnly deviceId As String

        Friend Sub New(ByVal deviceId As String)
            Me.deviceId = deviceId
        End Sub

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                If propertyName <> "DeviceID" Then Throw New NotSupportedException(propertyName)
                Return deviceId
            End Get
        End Property

    End Class

End Namespace

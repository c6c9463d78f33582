' Stands in for WMI (System.Management) as far as the program uses it: the class
' Win32_NetworkAdapterConfiguration, listed with GetInstances, each instance read by its indexer for
' "IPEnabled" and "MacAddress" (frmRegPrompt and ins4Register, GetMacAddress2). Mono's System.Management
' throws NotImplementedException; these types of the same full names are compiled into Tickets instead.
' The instances are this machine's network adapters, read from System.Net.NetworkInformation.

Namespace Global.System.Management

    Public Class ManagementClass
        Private ReadOnly className As String

        Public Sub New(ByVal path As String)
            className = path
        End Sub

        ''' <summary>
        ''' One instance per network adapter, the loopback left out as WMI leaves it out.
        ''' </summary>
        Public Function GetInstances() As ManagementObjectCollection
            If Not String.Equals(className, "Win32_NetworkAdapterConfiguration", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException("Only Win32_NetworkAdapterConfiguration is available, not " & className)
            End If
            Dim found As New List(Of ManagementObject)
            For Each nic As Global.System.Net.NetworkInformation.NetworkInterface In _
                    Global.System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
                If nic.NetworkInterfaceType <> Global.System.Net.NetworkInformation.NetworkInterfaceType.Loopback Then found.Add(New ManagementObject(nic))
            Next
            Return New ManagementObjectCollection(found)
        End Function
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable

        Private ReadOnly items As List(Of ManagementObject)

        Friend Sub New(ByVal items As List(Of ManagementObject))
            Me.items = items
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return items.GetEnumerator()
        End Function
    End Class

    Public Class ManagementObject
        Private ReadOnly nic As Global.System.Net.NetworkInformation.NetworkInterface

        Friend Sub New(ByVal nic As Global.System.Net.NetworkInformation.NetworkInterface)
            Me.nic = nic
        End Sub

        ''' <summary>
        ''' IPEnabled: the adapter is up and has an IP address. MacAddress: "00:1A:2B:3C:4D:5E" as WMI
        ''' writes it, Nothing when the adapter has none.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Select Case propertyName.ToLowerInvariant()
                    Case "ipenabled"
                        Return nic.OperationalStatus = Global.System.Net.NetworkInformation.OperationalStatus.Up _
                            AndAlso nic.GetIPProperties().UnicastAddresses.Count > 0
                    Case "macaddress"
                        Dim bytes As Byte() = nic.GetPhysicalAddress().GetAddressBytes()
                        If bytes.Length = 0 Then Return Nothing
                        Return String.Join(":", Array.ConvertAll(bytes, Function(b) b.ToString("X2")))
                    Case Else
                        Throw New NotSupportedException("No property " & propertyName)
                End Select
            End Get
        End Property
    End Class

End Namespace

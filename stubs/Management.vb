' Stand-in for WMI (System.Management), which throws NotImplementedException under Mono. It
' answers only the Win32_NetworkAdapterConfiguration class, with this machine's real adapters
' from System.Net.NetworkInformation: the others first, loopback last as 00:00:00:00:00:00.
Imports System.Net.NetworkInformation

Namespace System.Management

    Public Class ManagementClass
        ' Only Win32_NetworkAdapterConfiguration is asked for.
        Public Sub New(ByVal path As String)
        End Sub

        ''' <summary>
        ''' The path given to the constructor is ignored, so any class name yields these adapter
        ''' rows, whereas WMI queries the class that the path names.
        ''' </summary>
        Public Function GetInstances() As ManagementObjectCollection
            Dim liste As New List(Of ManagementObject)
            For Each ag As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
                Dim adres As Byte() = ag.GetPhysicalAddress().GetAddressBytes()
                If ag.NetworkInterfaceType <> NetworkInterfaceType.Loopback AndAlso adres.Length > 0 Then
                    liste.Add(New ManagementObject(ag.OperationalStatus = OperationalStatus.Up AndAlso ag.GetIPProperties().UnicastAddresses.Count > 0, adres))
                End If
            Next
            liste.Add(New ManagementObject(True, New Byte(5) {}))
            Return New ManagementObjectCollection(liste)
        End Function
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable(Of ManagementObject)
        Private ReadOnly nesneler As List(Of ManagementObject)

        Friend Sub New(ByVal liste As List(Of ManagementObject))
            nesneler = liste
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of ManagementObject) Implements IEnumerable(Of ManagementObject).GetEnumerator
            Return nesneler.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class ManagementObject
        Implements IDisposable
        Private ReadOnly ozellikler As New Dictionary(Of String, Object)

        Friend Sub New(ByVal ipEnabled As Boolean, ByVal mac As Byte())
            ozellikler("IPEnabled") = ipEnabled
            ozellikler("MacAddress") = BitConverter.ToString(mac).Replace("-", ":")
        End Sub

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                ' An unknown property name throws KeyNotFoundException here, whereas WMI throws
                ' ManagementException.
                Return ozellikler(propertyName)
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace

Imports System.Configuration
Imports System.Net
Imports System.Net.NetworkInformation


Public Class NetworkBandwidth

    ' The Ethernet, PPP and wireless adapters, in the order the system gives them.
    Public Function GetNetInteface() As List(Of NetworkInterface)
        Dim filter() As NetworkInterfaceType = {NetworkInterfaceType.Ethernet, NetworkInterfaceType.Ppp, NetworkInterfaceType.Wireless80211}
        Dim List As New List(Of NetworkInterface)
        For Each Adapter As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
            If Array.IndexOf(filter, Adapter.NetworkInterfaceType) >= 0 Then
                List.Add(Adapter)
            End If
        Next

        Return List
    End Function

    ' The external address, as the web service at the ExtIpUrl setting answers it.
    Public Function GetExtIpAddr() As String
        Try
            Using Client As New WebClient
                Return Client.DownloadString(ConfigurationManager.AppSettings("ExtIpUrl")).Trim()
            End Using
        Catch ex As Exception
            Return "Not available"
        End Try
    End Function

End Class

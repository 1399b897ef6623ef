' Monitors network adapters and runs a hosted wireless network from one form. On load it fills the
' adapter list, starts a background thread that fetches the external address, and subscribes to
' system network-change events, which refill that list. A one-second timer drives two tick
' handlers. One samples the selected adapter's IPv4 byte counters to show per-second and total
' traffic. The other checks connectivity and, from the tenth tick on, reloads a client list from a
' text file that the refresh icon rewrites from the ARP table, while the Start and Stop buttons
' call netsh to configure, start and stop the network.
Imports System.Net.NetworkInformation
Imports System.Threading
Imports System.IO


Public Class main_form
    Private pass As String
    Private names As String
    ''' <summary>
    ''' Counts timer ticks since load and is never reset, so once it reaches 10 the client list
    ''' reloads on every later tick.
    ''' </summary>
    Dim second As Integer

    Private myNA() As NetworkInterface = NetworkInterface.GetAllNetworkInterfaces()
    Dim Adapters() As NetworkInterface = NetworkInterface.GetAllNetworkInterfaces()

    Dim CurrentNetworkInterface As NetworkInterface
    Dim InitNicStats As Boolean = False
    ''' <summary>
    ''' Holds the external-address lookup thread; the refresh link replaces it only once the
    ''' previous lookup has finished.
    ''' </summary>
    Dim Thread As Thread = Nothing
    Dim NetworkBW As New NetworkBandwidth

    Public Event NetChangedHandler As NetworkAvailabilityChangedEventHandler



    Sub mainForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        Try
            ' Stops the lookup thread if it is still running when the form closes.
            Thread.Abort()
        Catch ex As Exception
            'Threads throws an exception when aborted, but we don't care about that :)
        End Try

    End Sub

    Private Sub mainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        LoadNicComboBox()

        Thread = New Thread(New ThreadStart(AddressOf UpdateExtIpAddr))
        Thread.IsBackground = True
        Thread.Start()

        ' These system events fire on thread-pool threads, which is why their handlers marshal UI
        ' updates to the form's thread.
        AddHandler NetworkChange.NetworkAvailabilityChanged, AddressOf OnNetWorkChanged_Event
        AddHandler NetworkChange.NetworkAddressChanged, AddressOf OnNetworkAddrChanged_Event

    End Sub

    Private Sub LoadNicComboBox()
        ' Re-reads the adapter set every time this runs, so the list follows adapters that appear
        ' or vanish.
        Adapters = NetworkInterface.GetAllNetworkInterfaces()

        If NICComboBox.InvokeRequired Then
            Dim d As New FuncCallback(AddressOf LoadNicComboBox)
            Me.Invoke(d, New Object() {Nothing, Nothing})
        Else
            ' Binding by Name and Id means SelectedItem yields the NetworkInterface object itself,
            ' which the selection and bandwidth code read directly.
            NICComboBox.DataSource = NetworkBW.GetNetInteface()
            NICComboBox.DisplayMember = "Name"
            NICComboBox.ValueMember = "Id"
        End If

    End Sub

    ''' <summary>
    ''' Linear search of the array; an empty array returns False.
    ''' </summary>
    Private Function inArrayNetType(ByVal arr() As NetworkInterfaceType, ByVal match As NetworkInterfaceType) As Boolean
        For Each v As NetworkInterfaceType In arr
            If v = match Then
                Return True
            End If
        Next

        Return False
    End Function

    Private Sub NICComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles NICComboBox.SelectedIndexChanged
        CurrentNetworkInterface = NICComboBox.SelectedItem
        Dim InterfaceProperties As IPInterfaceProperties = CurrentNetworkInterface.GetIPProperties()
        Dim UnicastIPAddressInformationCollection As UnicastIPAddressInformationCollection = InterfaceProperties.UnicastAddresses
        ' With more than one unicast address the second entry is shown, otherwise the first.
        If (UnicastIPAddressInformationCollection.Count > 1) Then
            IpaddrLabel.Text = UnicastIPAddressInformationCollection(1).Address.ToString
        Else
            IpaddrLabel.Text = UnicastIPAddressInformationCollection(0).Address.ToString
        End If


        ' Clearing this makes the next bandwidth sample only record baseline counters, so a rate
        ' is never computed across two different adapters.
        InitNicStats = False
    End Sub

    Public Function BytesConverter(ByVal bytes As Long) As String
        ''''''''''''''''''''''''''''''''''''''''''''''''''
        ' 1 byte = 8 bits
        ' 1 Kb =  1024 bytes
        ' 1 Mb =  1048576 bytes
        ' 1 Gb =  1073741824 bytes
        ''''''''''''''''''''''''''''''''''''''''''''''''''
        Dim OneKb As Integer = 1024
        Dim OneMB As Integer = OneKb * OneKb
        Dim OneGb As Integer = OneKb * OneKb * OneKb

        Dim result As String = "0 Bytes"

        ' Cases are tested in order, so the GB and MB checks must come before KB; for example 1536
        ' bytes fails the first three tests and gives 1536/1024 = "1.50 KB", while exactly 1024
        ' stays "1024 Bytes".
        Select Case bytes
            Case Is <= OneKb
                result = bytes & " Bytes"
            Case Is > OneGb
                Dim GbSize As Double = (bytes / OneKb) / OneKb / OneKb
                result = GbSize.ToString("0.00") & " GB"
            Case Is > OneMB
                Dim MBSize As Double = (bytes / OneKb) / OneKb
                result = MBSize.ToString("0.00") & " MB"
            Case Is > OneKb
                Dim KbSize As Double = bytes / OneKb
                result = KbSize.ToString("0.00") & " KB"
        End Select

        Return result

    End Function

    Private Sub BandwidthPerSec()
        Try

            Dim IPv4InterfaceStatistics As IPv4InterfaceStatistics = NICComboBox.SelectedItem.GetIPv4Statistics()

            ' Static locals are initialised once, from the first sample taken, and then keep the
            ' previous tick's counters between calls.
            Static BytesSent As Long = IPv4InterfaceStatistics.BytesSent
            Static BytesReceived As Long = IPv4InterfaceStatistics.BytesReceived

            If (InitNicStats) Then
                ' With the timer at one second, the difference from the previous sample is bytes
                ' per second; for example counters of 5000 then 7048 show "2.00 KB/s".
                Dim SendBandwidth As Long = IPv4InterfaceStatistics.BytesSent - BytesSent
                Dim ReceiveBandwidth As Long = IPv4InterfaceStatistics.BytesReceived - BytesReceived
                ' Negative differences, such as when the new counters are lower than the stored
                ' ones, are shown as zero.
                UploadLabel.Text = BytesConverter(If(SendBandwidth < 0, 0, SendBandwidth)) + "/s"
                DownloadLabel.Text = BytesConverter(If(ReceiveBandwidth < 0, 0, ReceiveBandwidth)) + "/s"
            End If

            BytesSent = IPv4InterfaceStatistics.BytesSent
            BytesReceived = IPv4InterfaceStatistics.BytesReceived

            TotalUploadLabel.Text = BytesConverter(IPv4InterfaceStatistics.BytesSent)
            TotalDLLabel.Text = BytesConverter(IPv4InterfaceStatistics.BytesReceived)

            ' From here on, later ticks compute rates against the stored counters.
            InitNicStats = True

        Catch ex As Exception
            'Because the if was running before the User select somthing
            'to avoid a Null Point exeption 

        End Try
    End Sub

    Private Sub BandwidthUpdateTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        ' Skips sampling while nothing is selected.
        If (Not NICComboBox.SelectedIndex < 0) Then
            BandwidthPerSec()
        End If
    End Sub

    Private Sub OnNetWorkChanged_Event(ByVal sender As Object, ByVal e As NetworkAvailabilityEventArgs) Handles Me.NetChangedHandler
        LoadNicComboBox()
    End Sub

    Private Sub OnNetworkAddrChanged_Event(ByVal sender As Object, ByVal e As EventArgs)
        LoadNicComboBox()
        ' The label is updated on the UI thread, since this handler runs on a thread-pool thread.
        Me.Invoke(New MethodInvoker(Sub()
                                        Try
                                            Me.IpaddrLabel.Text = CType(NICComboBox.SelectedItem, NetworkInterface).GetIPProperties.UnicastAddresses(0).Address.ToString
                                        Catch ex As Exception
                                            ' An adapter without an address has none to show.
                                        End Try
                                    End Sub))
    End Sub


    ''' <summary>
    ''' Runs on the background thread, so the label is set through Invoke whenever it is called off
    ''' the UI thread.
    ''' </summary>
    Private Sub UpdateExtIpAddr()
        Dim ExtIp As String = NetworkBW.GetExtIpAddr()
        If ExtIpLabel.InvokeRequired Then
            Me.Invoke(New MethodInvoker(Sub() ExtIpLabel.Text = ExtIp))
        Else
            ExtIpLabel.Text = ExtIp
        End If
    End Sub


    Delegate Sub FuncCallback(ByRef obj As Object, ByVal text As String)

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        NICComboBox.DataSource = NetworkBW.GetNetInteface
    End Sub

    'Reading Lines in Arrat

    Function ReadFile(ByVal Filename As String) As String()

        Dim List As New List(Of String)
        Using Sr As New StreamReader(Filename)
            ' Peek returns -1 at end of stream, so an empty file yields an empty array; a missing
            ' file throws to the caller.
            While Sr.Peek >= 0
                List.Add(Sr.ReadLine)

            End While
        End Using

        Return List.ToArray

    End Function

    ' Code for Hotspot on main Form load 

    Private Sub main_form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Stop stays disabled until Start succeeds.
        Button_stop.Enabled = False
        Try

            ' Waits for the folder to exist before the next command writes the placeholder clients
            ' file into it.
            Process.Start("cmd", String.Format("/c {0} ", " mkdir c:\Logs\hotspot")).WaitForExit()
            ' The placeholder line is what the client list shows until the refresh icon overwrites
            ' the file with ARP output.
            Process.Start("cmd", String.Format("/c {0} ", " echo Hello Users :) Click refresh icon to load connected clients,although it auto refreshes > C:\Logs\hotspot\clients.txt"))

            ToolTip_maker.SetToolTip(RichTextBox_name, "This field is required.")

            ToolTip_maker.SetToolTip(RichTextBox_pass, "This field is required.")

            ' This one timer drives both tick handlers, so it sets the bandwidth sampling period
            ' as well as the connectivity check.
            Timer1.Interval = 1000 'should be one second
            Timer1.Start()

        Catch ex As Exception

        End Try
    End Sub


    ' Code for Start Button
    Private Sub Button_Start_Click_1(sender As Object, e As EventArgs) Handles Button_Start.Click

        names = RichTextBox_name.Text
        pass = RichTextBox_pass.Text

        Try
            ' Double quotes are removed because the SSID and key are wrapped in quotes in the
            ' netsh arguments; the setup must finish before the network is started.
            Using setProcess As Process = Process.Start("netsh", "wlan set hostednetwork mode=allow ssid=""" & names.Replace("""", "") & """ key=""" & pass.Replace("""", "") & """")
                setProcess.WaitForExit()
            End Using
            Process.Start("netsh", "wlan start hostednetwork")

            Button_Start.Enabled = False
            Button_stop.Enabled = True
            ToolStripStatusLabel1.ForeColor = Drawing.Color.Green
            ToolStripStatusLabel1.Text = "Started,for Obtaining IP address problem check About.."

        Catch ex As Exception

        End Try


    End Sub
    'Code for Stop Button
    Private Sub Button_stop_Click_1(sender As Object, e As EventArgs) Handles Button_stop.Click
        Try
            Process.Start("cmd", String.Format("/c {0} ", " netsh wlan stop hostednetwork"))

            Button_Start.Enabled = True
            Button_stop.Enabled = False
            ' The file is missing after an earlier stop; there is then nothing to delete.
            If My.Computer.FileSystem.FileExists("C:\Logs\hotspot\clients.txt") Then My.Computer.FileSystem.DeleteFile("C:\Logs\hotspot\clients.txt")

            Label_Ip_show.Visible = False
            ToolStripStatusLabel1.ForeColor = Drawing.Color.Red
            ToolStripStatusLabel1.Text = "Hotspot service stopped..."

        Catch ex As Exception

        End Try

    End Sub

    ' Main Code which checks Internet avaliblity and number of clients Connected
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Check Network status

        Try

            second += 1

            If My.Computer.Network.IsAvailable = True Then
                Try

                    ' A failed ping throws into the inner Catch, which leaves the labels as they
                    ' were.
                    If My.Computer.Network.Ping("www.Google.com") Then

                        Label_sign.ForeColor = Drawing.Color.Green
                        Label_status.ForeColor = Drawing.Color.Green
                        Label_sign.Text = "✔"
                        Label_status.Text = "Connected!"
                    Else
                        Label_sign.ForeColor = Drawing.Color.Red
                        Label_sign.Text = "❌"
                        Label_status.ForeColor = Drawing.Color.Red
                        Label_status.Text = "not connected"
                    End If
                Catch ex As Exception

                End Try

            Else
                ' Off Condition 
                Label_sign.ForeColor = Drawing.Color.Red
                Label_sign.Text = "❌"
                Label_status.ForeColor = Drawing.Color.Red
                Label_status.Text = "No Internet"

            End If


            If second >= 10 Then

                ' Read clients list

                Clients_ListBox.Items.Clear() ' To Stop repeating clients ips in ListBox


                ' Reads the file last written by the refresh icon or by the load handler's
                ' placeholder.
                Dim array() As String = ReadFile("C:\Logs\hotspot\clients.txt")


                For Each a As String In array
                    Clients_ListBox.Items.Add(a)

                Next

            End If


        Catch ex As Exception

        End Try

    End Sub

    'About Tab Links Control

    Private Sub LinkLabel_web_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel_web.LinkClicked
        Dim link As String = "http://help-site.example/blog/2017/01/18/hotspot-maker-for-windows-8-and-above/"
        System.Diagnostics.Process.Start(link)
    End Sub


    'Cliena Ip Refresh Button

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Try
            Clients_ListBox.Items.Clear() ' To Stop repeating clients ips in ListBox
            ' Filters the ARP table to lines that contain the given address prefix and exclude
            ' 255, then waits for the file to be written before reading it.
            Process.Start("cmd", String.Format("/c {0} & {1}", "arp -a | findstr -i 192.168.0 | findstr /V 255 | findstr /V 192.168.0.255 > C:\Logs\hotspot\clients.txt", "")).WaitForExit()

            Dim array() As String = ReadFile("C:\Logs\hotspot\clients.txt")

            For Each a As String In array
                Clients_ListBox.Items.Add(a)

            Next
        Catch ex As Exception

        End Try


    End Sub

    ' Reload Ip

    Private Sub RefreshIpLinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Try

            ' Starts a new lookup only after the previous thread has finished, so at most one runs
            ' at a time.
            If (Not Thread.IsAlive) Then
                Thread = New Thread(New ThreadStart(AddressOf UpdateExtIpAddr))
                Thread.IsBackground = True
                Thread.Start()
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        Dim link As String = "http://www.softpedia.com/publisher/sample-publisher-00000.html"
        System.Diagnostics.Process.Start(link)

    End Sub
End Class

Imports System.Configuration
Imports System.IO
Imports System.Net
Imports System.Net.NetworkInformation
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The form's tests run under Xvfb, with stubs/ first on PATH (README's test command).
Public Class MainFormTests

    ''' <summary>
    ''' Searches the whole control tree, including controls nested inside tab pages, and takes the
    ''' first match, so a misspelled or missing name fails the test here with an index error. It
    ''' returns Object so callers can assign the result straight to a typed local.
    ''' </summary>
    Private Shared Function Find(ByVal form As Form, ByVal name As String) As Object
        Return form.Controls.Find(name, True)(0)
    End Function

    ' Runs the form's messages and timers until the condition holds or the time is up.
    Private Shared Sub Pump(ByVal milliseconds As Integer, Optional ByVal done As Func(Of Boolean) = Nothing)
        ' The deadline is fixed up front; with no condition the loop runs for the full time, which
        ' lets Load handlers and timers run before a test asserts.
        Dim stopAt As Date = Date.Now.AddMilliseconds(milliseconds)
        ' The condition is checked before each round, so a condition that already holds returns at
        ' once without pumping.
        While Date.Now < stopAt AndAlso (done Is Nothing OrElse Not done())
            Application.DoEvents()
            ' The short sleep keeps the loop from spinning, while DoEvents on this thread is what
            ' lets the form's timers fire at all.
            Threading.Thread.Sleep(20)
        End While
    End Sub

    <Fact>
    Public Sub StartOpensMainFormWithItsResourcesAndThreeTabs()
        ' Builds the application object the way startup does, through reflection because its
        ' creation hook and MainForm property are not public.
        Dim appType As Type = GetType(main_form).Assembly.GetType("Simple_Hotspot_Maker.My.MyApplication")
        Dim app As Object = Activator.CreateInstance(appType, True)
        appType.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Using form As Form = appType.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
            Assert.IsType(Of main_form)(form)
            form.Show()
            Pump(200)
            Dim tabs As TabControl = Find(form, "Main")
            ' The tab control is named Main, and its pages must appear in this order.
            Assert.Equal({"Main", "Clients", "About"}, tabs.TabPages.Cast(Of TabPage).Select(Function(p) p.Text))
            Assert.NotNull(form.Icon)
            Assert.NotNull(CType(Find(form, "Button_Start"), Button).Image)
            Assert.Contains("Internet Connection Sharing", CType(Find(form, "RichTextBox1"), RichTextBox).Text)
        End Using
    End Sub

    <Fact>
    Public Sub BytesConverterChangesUnitAboveEachBoundary()
        Using form As New main_form
            ' These cases pin the boundaries: exactly 1024 still reads as Bytes, and 1048576 reads
            ' "1024.00 KB", so a unit changes only when the value is above 1024 of the smaller
            ' unit; 1536 / 1024 gives "1.50 KB".
            Assert.Equal("0 Bytes", form.BytesConverter(0))
            Assert.Equal("1024 Bytes", form.BytesConverter(1024))
            Assert.Equal("1.50 KB", form.BytesConverter(1536))
            Assert.Equal("1024.00 KB", form.BytesConverter(1048576))
            Assert.Equal("1.50 MB", form.BytesConverter(1572864))
            Assert.Equal("1024.00 MB", form.BytesConverter(1073741824))
            Assert.Equal("1.50 GB", form.BytesConverter(1610612736))
            ' 3 × 1073741824 = 3221225472, which is past Integer.MaxValue, so this case checks
            ' that a Long total is formatted without overflow.
            Dim adapterTotal As Long = 3L * 1073741824
            Assert.Equal("3.00 GB", form.BytesConverter(adapterTotal))
        End Using
    End Sub

    <Fact>
    Public Sub ReadFileGivesLinesInOrderAndNoneForEmptyFile()
        ' GetTempFileName creates the file empty, which covers the empty case before anything is
        ' written.
        Dim file As String = Path.GetTempFileName()
        Try
            Using form As New main_form
                Assert.Empty(form.ReadFile(file))
                ' A CRLF line, an empty line and an LF-ended line must come back as three lines:
                ' the blank middle line is kept, and the final line break adds no trailing empty
                ' entry.
                IO.File.WriteAllText(file, "first" & vbCrLf & vbCrLf & "third" & vbLf)
                Assert.Equal({"first", "", "third"}, form.ReadFile(file))
            End Using
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub GlobalIpShowsServiceAnswerOrNotAvailable()
        Using form As New main_form
            form.Show()
            ' This waits until the label leaves its "Ext IP" placeholder. Nothing listens at
            ' ExtIpUrl yet, so the failed download is expected to show "Not available".
            Pump(5000, Function() CType(Find(form, "ExtIpLabel"), Label).Text <> "Ext IP")
            Assert.Equal("Not available", CType(Find(form, "ExtIpLabel"), Label).Text)
        End Using

        Using listener As New HttpListener
            ' The listener takes the configured URL itself as its prefix, so the form's request
            ' reaches this local service.
            listener.Prefixes.Add(ConfigurationManager.AppSettings("ExtIpUrl"))
            listener.Start()
            ' The service answers one request with the caller's address and a line feed. It runs
            ' as a background thread so that an unanswered GetContext cannot keep the test process
            ' alive.
            Dim service As New Threading.Thread(Sub()
                                                    Dim context As HttpListenerContext = listener.GetContext()
                                                    Dim body() As Byte = Text.Encoding.ASCII.GetBytes(context.Request.RemoteEndPoint.Address.ToString & vbLf)
                                                    context.Response.OutputStream.Write(body, 0, body.Length)
                                                    context.Response.Close()
                                                End Sub)
            service.IsBackground = True
            service.Start()
            Using form As New main_form
                form.Show()
                Pump(5000, Function() CType(Find(form, "ExtIpLabel"), Label).Text <> "Ext IP")
                ' The request comes from loopback, and the trailing line feed must be trimmed
                ' away, since GetExtIpAddr trims the downloaded text.
                Assert.Equal("127.0.0.1", CType(Find(form, "ExtIpLabel"), Label).Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ChosenAdapterShowsItsAddressAndTraffic()
        Using form As New main_form
            form.Show()
            Pump(200)
            Dim combo As ComboBox = Find(form, "NICComboBox")
            Dim adapters As List(Of NetworkInterface) = combo.Items.Cast(Of NetworkInterface).ToList()
            ' The combo is expected to hold only the Ethernet, PPP and wireless adapters that
            ' GetNetInteface keeps.
            Assert.All(adapters, Sub(a) Assert.Contains(a.NetworkInterfaceType, {NetworkInterfaceType.Ethernet, NetworkInterfaceType.Ppp, NetworkInterfaceType.Wireless80211}))
            ' The test picks the first adapter with a unicast address, so the address label has
            ' something to show. It fails if no listed adapter has one.
            Dim chosen As NetworkInterface = adapters.First(Function(a) a.GetIPProperties().UnicastAddresses.Count > 0)

            combo.SelectedItem = chosen
            ' Setting SelectedItem must update the address label to one of that adapter's own
            ' addresses.
            Assert.Contains(CType(Find(form, "IpaddrLabel"), Label).Text, chosen.GetIPProperties().UnicastAddresses.Select(Function(u) u.Address.ToString))

            Pump(2500)
            ' This matches both BytesConverter forms, a whole number of Bytes or two decimals with
            ' KB, MB or GB. Rate labels add "/s" and totals do not.
            Dim amount As String = "^\d+(\.\d\d)? (Bytes|KB|MB|GB)"
            Assert.Matches(amount & "/s$", CType(Find(form, "UploadLabel"), Label).Text)
            Assert.Matches(amount & "/s$", CType(Find(form, "DownloadLabel"), Label).Text)
            Assert.Matches(amount & "$", CType(Find(form, "TotalUploadLabel"), Label).Text)
            Assert.Matches(amount & "$", CType(Find(form, "TotalDLLabel"), Label).Text)

            ' A change of address reloads the list, whose first adapter may have no address.
            GetType(main_form).GetMethod("OnNetworkAddrChanged_Event", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {Nothing, EventArgs.Empty})
        End Using
    End Sub

    <Fact>
    Public Sub StartSetsAndStartsHostedNetworkAndStopStopsIt()
        ' The temp file is deleted straight away, so the first wait below also proves that
        ' starting creates it.
        Dim state As String = Path.GetTempFileName()
        IO.File.Delete(state)
        ' The stubs on PATH read this variable to know where to record the hosted network's
        ' settings and status.
        Environment.SetEnvironmentVariable("NETSH_STATE", state)
        Dim clients As String = "C:\Logs\hotspot\clients.txt"
        Try
            Using form As New main_form
                form.Show()
                Pump(200)
                Dim start As Button = Find(form, "Button_Start")
                Dim [stop] As Button = Find(form, "Button_stop")
                Dim status As ToolStripItem = CType(Find(form, "StatusStrip1"), StatusStrip).Items(0)
                ' The VB literal is my "net. The recorded ssid is expected to be my net, so the
                ' double quote has to be removed before the name is passed on.
                CType(Find(form, "RichTextBox_name"), RichTextBox).Text = "my ""net"
                CType(Find(form, "RichTextBox_pass"), RichTextBox).Text = "secret123"

                start.PerformClick()
                ' Matching the quoted word "Started" keeps a leftover "Not started" from
                ' satisfying the wait.
                Pump(5000, Function() IO.File.Exists(state) AndAlso IO.File.ReadAllText(state).Contains("""Started"""))
                Dim started As String = IO.File.ReadAllText(state)
                Assert.Contains("""ssid"": ""my net""", started)
                Assert.Contains("""key"": ""secret123""", started)
                Assert.Contains("""status"": ""Started""", started)
                Assert.False(start.Enabled)
                Assert.True([stop].Enabled)
                Assert.StartsWith("Started", status.Text)

                ' An empty clients file is put in place so the check below can show that stopping
                ' deletes it.
                IO.File.WriteAllText(clients, "")
                [stop].PerformClick()
                Pump(5000, Function() IO.File.ReadAllText(state).Contains("""Not started"""))
                Assert.Contains("""status"": ""Not started""", IO.File.ReadAllText(state))
                Assert.True(start.Enabled)
                Assert.False([stop].Enabled)
                Assert.False(IO.File.Exists(clients))
                Assert.Equal("Hotspot service stopped...", status.Text)

                ' A second stop finds no clients file and still says stopped.
                start.PerformClick()
                ' The first stop removed the clients file, so this round checks that stopping
                ' still succeeds and reports when that file is missing.
                Pump(5000, Function() IO.File.ReadAllText(state).Contains("""Started"""))
                [stop].PerformClick()
                Pump(5000, Function() IO.File.ReadAllText(state).Contains("""Not started"""))
                Assert.True(start.Enabled)
                Assert.Equal("Hotspot service stopped...", status.Text)
            End Using
        Finally
            Environment.SetEnvironmentVariable("NETSH_STATE", Nothing)
            IO.File.Delete(state)
        End Try
    End Sub

    <Fact>
    Public Sub ClientsListReloadsFromFileFromTenthTick()
        Dim clients As String = "C:\Logs\hotspot\clients.txt"
        Dim arpTable As String = Path.GetTempFileName()
        ' Two Windows-style ARP lines, with their leading spaces, are what the list must later
        ' show word for word.
        IO.File.WriteAllLines(clients, {"  192.168.0.12          aa-bb-cc-dd-ee-01     dynamic", "  192.168.0.13          aa-bb-cc-dd-ee-02     dynamic"})
        Try
            Using form As New main_form
                form.Show()
                Dim list As ListBox = Find(form, "Clients_ListBox")
                ' The list must stay empty for the first eight seconds and fill within the next
                ' four, which brackets the reload tick named in the test.
                Pump(8000)
                Assert.Empty(list.Items)
                Pump(4000, Function() list.Items.Count > 0)
                Assert.Equal(IO.File.ReadAllLines(clients), list.Items.Cast(Of String))

                ' The refresh picture lists what arp has just written, as cmd sees the same file.
                Process.Start("ln", "-sfn ""C:\Logs\hotspot\clients.txt"" C:Logshotspotclients.txt").WaitForExit()
                ' Linux-style arp output for one client. The refresh is expected to rewrite it in
                ' the Windows layout, with dashes in the hardware address.
                IO.File.WriteAllText(arpTable, "IP address HW type Flags HW address Mask Device" & vbLf & "192.168.0.14 0x1 0x2 aa:bb:cc:dd:ee:03 * wlan0" & vbLf)
                Environment.SetEnvironmentVariable("ARP_TABLE", arpTable)
                GetType(main_form).GetMethod("PictureBox1_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {Nothing, EventArgs.Empty})
                ' The refreshed list holds only the new client, so the two earlier lines were
                ' replaced rather than kept.
                Assert.Equal({"  192.168.0.14          aa-bb-cc-dd-ee-03     dynamic"}, list.Items.Cast(Of String))
            End Using
        Finally
            ' Each piece of cleanup runs even after a failed assertion, including removal of the
            ' link created above.
            Environment.SetEnvironmentVariable("ARP_TABLE", Nothing)
            IO.File.Delete(arpTable)
            IO.File.Delete("C:Logshotspotclients.txt")
            IO.File.Delete(clients)
        End Try
    End Sub

End Class

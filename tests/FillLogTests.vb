Imports System.Net.Sockets

' FillLog and the listener, each test on a fresh copy of the empty AccessLog.mdb beside the program,
' read back through the typed AccessLogDataSet filled by the program's OleDb adapter.
Public Class FillLogTests

    ''' <summary>
    ''' Every message starts with this syslog header, whose timestamp has no year; the assertions
    ''' expect the program to supply the current year, to log GW1 as the host name and to take the
    ''' bracketed MAC as the host MAC.
    ''' </summary>
    Private Const Gateway As String = "<134>Jun 15 07:58:10 GW1 [HSG,00:90:E8:00:00:01] "
    Private ReadOnly Database As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources", "AccessLog.mdb")

    Public Sub New()
        ' xUnit builds a new instance for each test, so this copy runs before every test, and
        ' overwriting discards any rows an earlier test wrote.
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "EmptyAccessLog.mdb"), Database, True)
    End Sub

    Private Function Logged() As AccessLogDataSet
        Dim ds As New AccessLogDataSet()
        ' Fill opens and closes this connection itself, so it is never opened here.
        Dim connection As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & Database & ";")
        Using adapter As New OleDb.OleDbDataAdapter()
            ' One SELECT per table of the typed dataset fills the table of the same name, reusing
            ' the adapter with a new SelectCommand each pass.
            For Each table As DataTable In ds.Tables
                adapter.SelectCommand = New OleDb.OleDbCommand("SELECT * FROM " & table.TableName, connection)
                adapter.Fill(ds, table.TableName)
            Next
        End Using
        Return ds
    End Function

    ' A row's fields after its date, as text.
    Private Shared Function Fields(ByVal row As DataRow) As String
        ' Null columns become empty text, so "||" marks two empty fields, and an invariant-culture
        ' date reads as "06/15/yyyy 07:00:00".
        Return String.Join("|", row.ItemArray.Skip(1).Select(Function(v) Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)))
    End Function

    Private Shared Function EachRow(ByVal table As DataTable) As IEnumerable(Of String)
        Return table.Rows.Cast(Of DataRow)().Select(AddressOf Fields)
    End Function

    <Fact>
    Public Sub EachEventKindLandsInItsTable()
        For Each message As String In {
            "System Up",
            "(System Uptime, 5 days 03:22:11) (Location,Lobby) (WAN,100,200,0,1) (LAN,300,400,2,3) (WLAN,500,600,4,5)",
            "(System Account Activity Information, admin,192.168.1.10,1)",
            "(Wireless Association Information, 2,1,2)(54M,00:11:22:33:44:66)(11M,00:11:22:33:44:77)",
            "(Logged-in Users, Free,2,1,2)(alice,10.0.0.5,00:11:22:33:44:55,LAN,Jun 15 07:00:00,100,200)(bob,10.0.0.6,00:11:22:33:44:56,WLAN,Jun 15 07:30:00,300,400)",
            "(Account Create, Free,SN001,alice,1,60,[$5.00])",
            "(Account Activate, alice,10.0.0.5,00:11:22:33:44:55,LAN)",
            "(Subscriber Trace, Free,Logout,SN001,alice,10.0.0.5,00:11:22:33:44:55,LAN,Jun 15 07:00:00,Jun 15 08:00:00,60,0,1000,2000)",
            "(Billing Log, Free,SN001,alice,[$5.00],1,60,5.00,Cash)",
            "(LAN Devices Information, 2,1,2)(Printer,Up)(Camera,Down)",
            "(LAN Devices Alarm, Printer)"}
            ' Each message gets the same header and sender address, and each is expected to land
            ' in a different table.
            FillLog(Gateway & message, "127.0.0.1")
        Next

        Dim ds As AccessLogDataSet = Logged()
        ' The date asserted uses this year, because the header's timestamp carries none.
        Dim year As Integer = Now.Year
        Assert.Equal(New Date(year, 6, 15, 7, 58, 10), ds.Boot(0).DataOra)
        Assert.Equal("GW1", ds.Boot(0).HostName)
        Assert.Equal("00:90:E8:00:00:01", ds.Boot(0).HostMAC)
        Assert.Equal("GW1|00:90:E8:00:00:01|5 days 03:22:11|Lobby|100|200|0|1|300|400|2|3|500|600|4|5", Fields(ds.SyslogInfo(0)))
        Assert.Equal("GW1|00:90:E8:00:00:01|admin|192.168.1.10|1", Fields(ds.Manager(0)))
        ' A message with the header "2,1,2" and two bracketed entries gives two rows, and each row
        ' repeats the header's three numbers.
        Assert.Equal({"GW1|00:90:E8:00:00:01|2|1|2|||54M|00:11:22:33:44:66", "GW1|00:90:E8:00:00:01|2|1|2|||11M|00:11:22:33:44:77"},
                     EachRow(ds.Wireless))
        ' Login times are compared with current-culture text, unlike the invariant form expected
        ' for Trace below.
        Assert.Equal({"GW1|00:90:E8:00:00:01|Free|2|1|2|alice|10.0.0.5|00:11:22:33:44:55|LAN|" & New Date(year, 6, 15, 7, 0, 0).ToString() & "|100|200",
                      "GW1|00:90:E8:00:00:01|Free|2|1|2|bob|10.0.0.6|00:11:22:33:44:56|WLAN|" & New Date(year, 6, 15, 7, 30, 0).ToString() & "|300|400"},
                     EachRow(ds.LoggedIn))
        ' The square brackets around the amount are expected to be stripped.
        Assert.Equal("GW1|00:90:E8:00:00:01|Free|SN001|alice|1|60|$5.00", Fields(ds.AccCreated(0)))
        Assert.Equal("GW1|00:90:E8:00:00:01|alice|10.0.0.5|00:11:22:33:44:55|LAN", Fields(ds.AccActivated(0)))
        Assert.Equal("GW1|00:90:E8:00:00:01|Free|Logout|SN001|alice|10.0.0.5|00:11:22:33:44:55|LAN|06/15/" & year & " 07:00:00|06/15/" & year & " 08:00:00|60|0|1000|2000", Fields(ds.Trace(0)))
        Assert.Equal("GW1|00:90:E8:00:00:01|Free|SN001|alice|$5.00|1|60|5.00|Cash", Fields(ds.Billing(0)))
        Assert.Equal({"GW1|00:90:E8:00:00:01|2|1|2|Printer|Up", "GW1|00:90:E8:00:00:01|2|1|2|Camera|Down"}, EachRow(ds.DeviceInfo))
        Assert.Equal("GW1|00:90:E8:00:00:01|Printer", Fields(ds.DeviceAlarm(0)))
    End Sub

    <Fact>
    Public Sub DemoLogsRowsWithoutDetailsOnceATableHoldsMoreThanTen()
        For i As Integer = 1 To 12
            FillLog(Gateway & "System Up", "127.0.0.1")
            FillLog(Gateway & "(System Account Activity Information, admin,192.168.1.10,1)", "127.0.0.1")
        Next

        Dim ds As AccessLogDataSet = Logged()
        Assert.True(IsDemo)
        Assert.Equal(12, ds.Boot.Count)
        ' Rows 0 to 10 keep their details, so the first eleven events of each kind are logged in
        ' full.
        Assert.Equal("GW1|00:90:E8:00:00:01", Fields(ds.Boot(10)))
        Assert.Equal("GW1|", Fields(ds.Boot(11)))
        Assert.Equal("GW1|00:90:E8:00:00:01|admin|192.168.1.10|1", Fields(ds.Manager(10)))
        ' From the twelfth event on, the host MAC is empty and the user and address read "Demo".
        Assert.Equal("GW1||Demo|Demo|", Fields(ds.Manager(11)))
    End Sub

    <Fact>
    Public Sub UnknownEventsAndUnparsableLinesWriteNothing()
        ' An unknown event kind, a line with no syslog header and a known kind with too few fields
        ' must leave every table empty.
        FillLog(Gateway & "(Firmware Upgrade, 1.2.3)", "127.0.0.1")
        FillLog("not a syslog line", "127.0.0.1")
        FillLog(Gateway & "(System Account Activity Information, admin)", "127.0.0.1")

        Assert.All(Logged().Tables.Cast(Of DataTable)(), Sub(table) Assert.Empty(table.Rows))
    End Sub

    <Fact>
    Public Sub DatagramOnPort514LandsInTheDatabase()
        ' Binding fails harmlessly where a splash test's listener already holds the port.
        Threading.Tasks.Task.Run(AddressOf ListenForSyslogs)
        ' The wait gives the listener time to bind before the datagram is sent.
        Threading.Thread.Sleep(500)
        Using sender As New UdpClient()
            Dim datagram As Byte() = Text.Encoding.ASCII.GetBytes(Gateway & "(LAN Devices Alarm, Printer)")
            ' Port 514 is the standard syslog port over UDP.
            sender.Send(datagram, datagram.Length, "127.0.0.1", 514)
        End Using

        Dim limit As Date = Now.AddSeconds(10)
        ' The listener writes on its own task, so the database is re-read every 100 ms for up to
        ' ten seconds.
        Do Until Logged().DeviceAlarm.Count > 0 OrElse Now > limit
            Threading.Thread.Sleep(100)
        Loop
        Assert.Equal("GW1|00:90:E8:00:00:01|Printer", Fields(Logged().DeviceAlarm(0)))
    End Sub

End Class

Imports System.Text
Imports System.Net
Imports System.Net.Sockets
Module Routines
    ''' <summary>
    ''' Row-count ceiling for demo mode. Each branch of FillLog compares a table's existing row
    ''' count with this before inserting, and detailed rows are written only while the count is 10
    ''' or less. A table holding 10 rows still gets a detailed 11th row. From the 12th row on, only
    ''' time and host are stored, plus any "Demo" placeholder text.
    ''' </summary>
    Private Const MaxRecordDemo As Integer = 10
    ''' <summary>
    ''' Every branch of FillLog reads this switch. Setting it to False removes the row ceiling, so
    ''' each inserted row gets its parsed detail fields.
    ''' </summary>
    Public IsDemo As Boolean = True
    ''' <summary>
    ''' Receives syslog datagrams in an endless loop and hands each one to FillLog with the sender's
    ''' address. The Do loop has no exit, so the calling thread stays inside this method. Datagrams
    ''' are handled one at a time: while FillLog writes to the database, newer datagrams wait in the
    ''' socket's receive buffer.
    ''' </summary>
    Public Sub ListenForSyslogs()
        Dim objData As Byte()
        ' Placeholder endpoint. Each Receive call overwrites it with the address and port of the
        ' host that sent the current datagram, and fromIP is read from it.
        Dim objSyslogClient As New IPEndPoint(IPAddress.Any, 0)
        Dim syslogEntry As String
        Dim fromIP As String
        ' Binds UDP port 514, the standard syslog port, on all local interfaces. This line is
        ' outside the Try, so if the port is already in use the exception reaches the caller
        ' instead of being swallowed by the loop.
        Dim objUdpRecBind As New UdpClient(514)

        Do
            Try
                ' Blocks until a datagram arrives and returns that one datagram's payload.
                objData = objUdpRecBind.Receive(objSyslogClient)
                ' The bytes are decoded as ASCII, so any byte outside the ASCII range becomes a
                ' question mark before parsing starts.
                syslogEntry = Encoding.ASCII.GetString(objData)
                fromIP = objSyslogClient.Address.ToString
                ' Parsing and storage run synchronously on this thread. The empty Catch below
                ' stops a failed receive or decode from ending the loop.
                FillLog(syslogEntry, fromIP)
                syslogEntry = ""
            Catch ex As Exception
            End Try
        Loop
    End Sub
    ''' <summary>
    ''' Parses one syslog line, chooses a table from the event name inside it, and appends one or
    ''' more rows to that table in the Access database. Every branch follows the same steps: load
    ''' the table through SELECT *, create a row from its schema, fill and add the row, then let a
    ''' command builder derive the INSERT so Update writes only the new rows. A parse or database
    ''' error is traced and the message is dropped. An event name with no matching Case writes
    ''' nothing.
    ''' </summary>
    Public Sub FillLog(ByVal sSyslog As String, ByVal sFromIp As String)
        Dim DatAdapter As New OleDb.OleDbDataAdapter
        ' The database path is built from the executable's folder, so Resources\AccessLog.mdb must
        ' sit beside the application. The connection is opened only inside a matching Case branch.
        Dim StrProductAccess As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & My.Application.Info.DirectoryPath & "\Resources\AccessLog.mdb;"
        Dim ConProductAccess As New OleDb.OleDbConnection(StrProductAccess)
        Try
            Dim Dr As DataRow
            Dim DeviceNr As Long
            Dim i As Long
            Dim DT As DataTable
            Dim sComando As String
            Dim StartNr As Long
            Dim EndNr As Long
            Dim nrUsers As Long
            Dim sString As String
            Dim dInfoDate As DateTime

            'format: {date} {time} {device hostname} {log level id} {time record} {program}: {event code} {event log}"
            sSyslog = sSyslog.Replace(vbCrLf, "")
            ' Drops everything up to and including the first ">", which removes a leading
            ' "<priority>" tag. If there is no ">", InStr gives 0 and Mid starts at position 1, so
            ' the line is kept whole.
            sSyslog = Mid(sSyslog, InStr(sSyslog, ">", CompareMethod.Binary) + 1, Len(sSyslog))
            sSyslog = Trim(sSyslog)
            ' The severity is read after the tag has been removed, so it depends on a "-N-" marker
            ' somewhere in the remaining text.
            Dim sLogPriority As String = GetSyslogPriority(sSyslog)
            sString = sSyslog
            ' The header is cut one space-delimited token at a time: Left takes the text before
            ' the next space, and the matching Mid discards everything through that space. If a
            ' space is missing, InStr returns 0 and Left receives -1, which throws. The outer
            ' Catch then traces the error and nothing is stored.
            Dim sDate As String = Left(sString, InStr(sString, " ", CompareMethod.Binary) - 1)
            sString = Mid(sString, InStr(sString, " ", CompareMethod.Binary) + 1).Trim
            ' Val converts the second token and the result is stored in a Byte. So "05" becomes 5,
            ' a non-numeric token becomes 0, and a value above 255 throws an overflow that ends up
            ' in the outer Catch.
            Dim iDate As Byte = Val(Left(sString, InStr(sString, " ", CompareMethod.Binary) - 1))
            sString = Mid(sString, InStr(sString, " ", CompareMethod.Binary) + 1).Trim
            ' Despite its name, this holds the third header token, the one after the day number,
            ' and it is passed unchanged into toDate.
            Dim sYear As String = Left(sString, InStr(sString, " ", CompareMethod.Binary) - 1)
            ' toDate adds the current year itself, so the text passed in is "<first token> <day>
            ' <third token>" with no year. The first token must be the month name for toDate's
            ' December check to work.
            dInfoDate = toDate(sDate & " " & iDate & " " & sYear)
            sString = Mid(sString, InStr(sString, " ", CompareMethod.Binary) + 1).Trim
            ' The fourth token, not the socket's sender address, is what every branch stores as
            ' HostName.
            Dim sHostName As String = Left(sString, InStr(sString, " ", CompareMethod.Binary) - 1)
            ' Adding 2 instead of 1 skips the space and the character after it, so one character
            ' following the host name is always discarded before trimming.
            sString = Mid(sString, InStr(sString, " ", CompareMethod.Binary) + 2).Trim
            ' Skips everything through the first comma. If there is no comma, Mid starts at 1 and
            ' keeps the whole remainder.
            sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1).Trim
            ' Subtracting 2 also drops the character just before the space. Example: "ab:cd: rest"
            ' has its space at position 7, so Left takes 5 characters and stores "ab:cd".
            Dim sMac As String = Left(sString, InStr(sString, " ", CompareMethod.Binary) - 2)
            sString = Mid(sString, InStr(sString, " ", CompareMethod.Binary) + 1).Trim
            ' The event name may start with an opening parenthesis. Removing it lets the Select
            ' Case compare the bare name.
            If Left(sString, 1) = "(" Then sString = Mid(sString, 2)
            Dim sEventName As String
            ' With a comma, the text before it is the event name and the rest is the field list
            ' each branch parses. Without a comma, the whole text is the name and the field list
            ' is empty. Any branch that then reads fields on its detailed path hits Left with -1,
            ' throws, and the message is traced instead of stored.
            If InStr(sString, ",", CompareMethod.Binary) > 0 Then
                sEventName = Trim(Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1))
                sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1).Trim
            Else
                sEventName = Trim(sString)
                sString = ""
            End If
            ' Matching is exact and case-sensitive on the trimmed name.
            Select Case sEventName
                Case "System Uptime"
                    ' The whole table is loaded. Its schema defines the columns of the new row,
                    ' and its row count feeds the demo check.
                    Dim cmd As New OleDb.OleDbCommand("SELECT * FROM SyslogInfo", ConProductAccess)
                    DatAdapter.SelectCommand = cmd
                    ConProductAccess.Open()
                    Dim dbDs = New DataSet("SyslogInfo")
                    ' AddWithKey makes Fill also load the table's primary key and column details,
                    ' so the in-memory table enforces the key as rows are added.
                    DatAdapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
                    dbDs.Clear()
                    DatAdapter.Fill(dbDs, "SyslogInfo")
                    DT = dbDs.Tables("SyslogInfo")
                    ' NewRow returns a detached row with the loaded table's columns. It reaches
                    ' the database only after Rows.Add and Update.
                    Dr = DT.NewRow
                    Dr.Item("SendTime") = dInfoDate
                    Dr.Item("HostName") = sHostName
                    ' Rows.Count is the number of rows loaded before this message, because the new
                    ' row has not been added yet. When the condition is false, only SendTime and
                    ' HostName are set and the other columns stay null.
                    If DT.Rows.Count <= MaxRecordDemo Or IsDemo = False Then
                        Dr.Item("HostMAC") = sMac
                        ' Example field text: "3d 4h) (Loc,Office) (WAN,1,2,3,4) ...". UpTime
                        ' becomes "3d 4h". The next two steps move past the "(" and past the first
                        ' comma, so LocationName becomes "Office".
                        Dr.Item("UpTime") = Left(sString, InStr(sString, ")", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, "(", CompareMethod.Binary) + 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("LocationName") = Left(sString, InStr(sString, ")", CompareMethod.Binary) - 1)
                        ' Each counter group is read the same way: skip past its "(" and past its
                        ' label's comma, then take four values, the last ending at ")". For
                        ' "(WAN,1,2,3,4)" this gives TxOk "1", RxOk "2", TxEr "3" and RxEr "4".
                        sString = Mid(sString, InStr(sString, "(", CompareMethod.Binary) + 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("WanTxOk") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("WanRxOk") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("WanTxEr") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("WanRxEr") = Left(sString, InStr(sString, ")", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, "(", CompareMethod.Binary) + 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("LanTxOk") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("LanRxOk") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("LanTxEr") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("LanRxEr") = Left(sString, InStr(sString, ")", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, "(", CompareMethod.Binary) + 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        ' In the wireless group, TxOk is stored as raw text while the other three
                        ' values go through Val. Val turns "12abc" into 12 and non-numeric text
                        ' into 0.
                        Dr.Item("WirelessTxOk") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("WirelessRxOk") = Val(Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1))
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("WirelessTxEr") = Val(Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1))
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        ' The last value runs to the end of the message, so Len - 1 drops only the
                        ' final character, the group's closing parenthesis.
                        Dr.Item("WirelessRxEr") = Val(Left(sString, Len(sString) - 1))
                    End If
                    ' Rows.Add marks this row as Added, while rows loaded by Fill are Unchanged.
                    ' So Update below sends exactly one INSERT for this branch.
                    DT.Rows.Add(Dr)
                    ' The command builder derives an INSERT from the adapter's SELECT * and the
                    ' loaded schema. Assigning it to InsertCommand makes Update use the generated
                    ' command.
                    Dim returnCmdBuilder As New OleDb.OleDbCommandBuilder(DatAdapter)
                    Dim insertCommand As OleDb.OleDbCommand = returnCmdBuilder.GetInsertCommand()
                    DatAdapter.InsertCommand = insertCommand
                    ' Update runs on the connection opened above. The connection is closed only in
                    ' the cleanup block after the Try.
                    DatAdapter.Update(dbDs, "SyslogInfo")
                ' Boot event: no field text is read. Only time, host and, within the demo ceiling,
                ' the MAC are recorded.
                Case "System Up"
                    sComando = "SELECT * FROM Boot"
                    Dim cmd As New OleDb.OleDbCommand(sComando, ConProductAccess)
                    DatAdapter.SelectCommand = cmd
                    ConProductAccess.Open()
                    Dim dbDs = New DataSet("Boot")
                    DatAdapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
                    dbDs.Clear()
                    DatAdapter.Fill(dbDs, "Boot")
                    DT = dbDs.Tables("Boot")
                    Dr = DT.NewRow
                    Dr.Item("DataOra") = dInfoDate
                    Dr.Item("HostName") = sHostName
                    ' Single-line If: beyond the demo ceiling, HostMAC stays null in the inserted
                    ' row.
                    If DT.Rows.Count <= MaxRecordDemo Or IsDemo = False Then Dr.Item("HostMAC") = sMac
                    DT.Rows.Add(Dr)
                    Dim returnCmdBuilder As New OleDb.OleDbCommandBuilder(DatAdapter)
                    Dim insertCommand As OleDb.OleDbCommand = returnCmdBuilder.GetInsertCommand()
                    DatAdapter.InsertCommand = insertCommand
                    DatAdapter.Update(dbDs, "Boot")
                Case "System Account Activity Information"
                    Dim cmd As New OleDb.OleDbCommand("SELECT * FROM Manager", ConProductAccess)
                    DatAdapter.SelectCommand = cmd
                    ConProductAccess.Open()
                    Dim dbDs = New DataSet("Manager")
                    DatAdapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
                    dbDs.Clear()
                    DatAdapter.Fill(dbDs, "Manager")
                    DT = dbDs.Tables("Manager")
                    Dr = DT.NewRow
                    Dr.Item("DataOra") = dInfoDate
                    Dr.Item("HostName") = sHostName
                    If DT.Rows.Count <= MaxRecordDemo Or IsDemo = False Then
                        Dr.Item("HostMAC") = sMac

                        ' Three fields follow: user name, user IP and status. The status loses its
                        ' trailing character before Val, so "user,ip,1)" gives UserName "user",
                        ' UserIP "ip" and Status 1.
                        Dr.Item("UserName") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)

                        Dr.Item("UserIP") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)

                        Dr.Item("Status") = Val(Left(sString, Len(sString) - 1))
                    Else
                        ' Above the demo ceiling, the user columns get the literal "Demo" instead
                        ' of parsed values.
                        Dr.Item("UserName") = "Demo"
                        Dr.Item("UserIP") = "Demo"
                    End If
                    DT.Rows.Add(Dr)
                    Dim returnCmdBuilder As New OleDb.OleDbCommandBuilder(DatAdapter)
                    Dim insertCommand As OleDb.OleDbCommand = returnCmdBuilder.GetInsertCommand()
                    DatAdapter.InsertCommand = insertCommand
                    DatAdapter.Update(dbDs, "Manager")
                Case "Wireless Association Information"
                    Dim cmd As New OleDb.OleDbCommand("SELECT * FROM Wireless", ConProductAccess)
                    DatAdapter.SelectCommand = cmd
                    ConProductAccess.Open()
                    Dim dbDs = New DataSet("Wireless")
                    DatAdapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
                    dbDs.Clear()
                    DatAdapter.Fill(dbDs, "Wireless")
                    DT = dbDs.Tables("Wireless")
                    Dr = DT.NewRow
                    Dr.Item("DataOra") = dInfoDate
                    Dr.Item("HostName") = sHostName
                    If DT.Rows.Count <= MaxRecordDemo Or IsDemo = False Then
                        Dr.Item("HostMAC") = sMac
                        ' Header is "count,first,last)", followed by one "(speed,mac)" group per
                        ' client. Example: "2,1,2) (54M,m1) (11M,m2)" gives NrUsers 2, StartNr 1,
                        ' EndNr 2, and the rest starts at " (54M,m1)".
                        nrUsers = Val(Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1))
                        Dr.Item("NrUsers") = nrUsers
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        StartNr = Val(Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1))
                        Dr.Item("StartNr") = StartNr
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        EndNr = Val(Left(sString, InStr(sString, ")", CompareMethod.Binary) - 1))
                        Dr.Item("EndNr") = EndNr
                        sString = Mid(sString, InStr(sString, ")", CompareMethod.Binary) + 1)
                        ' A client count of zero stores only the header row. Otherwise one row is
                        ' stored for each index from StartNr to EndNr. If StartNr is greater than
                        ' EndNr, the loop body never runs and no row is stored for this message.
                        If nrUsers = 0 Then
                            DT.Rows.Add(Dr)
                        Else
                            ' Dr itself is never added on this path. It acts as a template whose
                            ' values are copied into a new row on each pass, so any column not
                            ' overwritten in a pass keeps the previous client's value.
                            For i = StartNr To EndNr
                                sString = Trim(sString)
                                If Left(sString, 1) = "(" Then sString = Mid(sString, 2)
                                If InStr(sString, ",", CompareMethod.Binary) > 0 Then
                                    ' Speed is taken only when a comma remains. Otherwise Speed
                                    ' keeps whatever the template already held.
                                    Dr.Item("Speed") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                                    sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                                End If
                                ' A comma further on means more groups follow, so the MAC ends at
                                ' this group's ")". With no comma left, this is the last group and
                                ' the rest, minus a trailing ")", is the MAC. In the example
                                ' above, pass 1 stores "54M"/"m1" and pass 2 stores "11M"/"m2".
                                If InStr(sString, ",", CompareMethod.Binary) > 0 Then
                                    Dr.Item("UserMAC") = Left(sString, InStr(sString, ")", CompareMethod.Binary) - 1)
                                    sString = Mid(sString, InStr(sString, ")", CompareMethod.Binary) + 1)
                                Else
                                    Dr.Item("UserMAC") = sString.Trim.TrimEnd(")"c)
                                    sString = ""
                                End If
                                ' Adding the ItemArray creates a new row from a copy of the
                                ' values, leaving Dr detached and reusable for the next pass.
                                DT.Rows.Add(Dr.ItemArray)
                            Next
                        End If
                    Else
                        ' Above the demo ceiling, only the header row is stored and the client
                        ' list is not read.
                        DT.Rows.Add(Dr)
                    End If
                    Dim returnCmdBuilder As New OleDb.OleDbCommandBuilder(DatAdapter)
                    Dim insertCommand As OleDb.OleDbCommand = returnCmdBuilder.GetInsertCommand()
                    DatAdapter.InsertCommand = insertCommand
                    DatAdapter.Update(dbDs, "Wireless")
                Case "Logged-in Users"
                    Dim cmd As New OleDb.OleDbCommand("SELECT * FROM LoggedIn", ConProductAccess)
                    DatAdapter.SelectCommand = cmd
                    ConProductAccess.Open()
                    Dim dbDs = New DataSet("LoggedIn")
                    DatAdapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
                    dbDs.Clear()
                    DatAdapter.Fill(dbDs, "LoggedIn")
                    DT = dbDs.Tables("LoggedIn")
                    Dr = DT.NewRow
                    Dr.Item("DataOra") = dInfoDate
                    Dr.Item("HostName") = sHostName
                    If DT.Rows.Count <= MaxRecordDemo Or IsDemo = False Then
                        Dr.Item("HostMAC") = sMac

                        ' Header is "type,count,first,last)", followed by one
                        ' "(name,ip,mac,interface,logintime,rx,tx)" group per user. The header is
                        ' parsed the same way as in the wireless branch.
                        Dr.Item("UserType") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        nrUsers = Val(Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1))
                        Dr.Item("NrUsers") = nrUsers
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        StartNr = Val(Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1))
                        Dr.Item("StartNr") = StartNr
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        EndNr = Val(Left(sString, InStr(sString, ")", CompareMethod.Binary) - 1))
                        Dr.Item("EndNr") = EndNr
                        sString = Mid(sString, InStr(sString, ")", CompareMethod.Binary) + 1)
                        If nrUsers = 0 Then
                            DT.Rows.Add(Dr)
                        Else
                            ' Each pass reads all seven fields of one group and copies the
                            ' template into a new row. As in the wireless branch, a reversed range
                            ' stores no row.
                            For i = StartNr To EndNr
                                sString = Trim(sString)
                                If Left(sString, 1) = "(" Then sString = Mid(sString, 2)
                                Dr.Item("UserName") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                                sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                                Dr.Item("UserIP") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                                sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                                Dr.Item("UserMAC") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                                sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                                Dr.Item("InterfaceType") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                                sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                                ' The login time text goes through toDate, so it must start with a
                                ' month name, contain a space and carry no year. The current year
                                ' is added in front.
                                Dr.Item("LoginTime") = toDate(Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1))
                                sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                                Dr.Item("RxCount") = Val(Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1))
                                sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                                ' TxCount ends at the group's ")", and the following Mid moves
                                ' past it to the next group.
                                Dr.Item("TxCount") = Val(Left(sString, InStr(sString, ")", CompareMethod.Binary) - 1))
                                sString = Mid(sString, InStr(sString, ")", CompareMethod.Binary) + 1)
                                DT.Rows.Add(Dr.ItemArray)
                            Next
                        End If
                    Else
                        ' Above the demo ceiling, one header row with "Demo" in the user columns
                        ' is stored and the user list is not read.
                        Dr.Item("UserName") = "Demo"
                        Dr.Item("UserIP") = "Demo"
                        DT.Rows.Add(Dr)
                    End If
                    Dim returnCmdBuilder As New OleDb.OleDbCommandBuilder(DatAdapter)
                    Dim insertCommand As OleDb.OleDbCommand = returnCmdBuilder.GetInsertCommand()
                    DatAdapter.InsertCommand = insertCommand
                    DatAdapter.Update(dbDs, "LoggedIn")
                Case "Account Create"
                    Dim cmd As New OleDb.OleDbCommand("SELECT * FROM AccCreated", ConProductAccess)
                    DatAdapter.SelectCommand = cmd
                    ConProductAccess.Open()
                    Dim dbDs = New DataSet("AccCreated")
                    DatAdapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
                    dbDs.Clear()
                    DatAdapter.Fill(dbDs, "AccCreated")
                    DT = dbDs.Tables("AccCreated")
                    Dr = DT.NewRow
                    Dr.Item("DataOra") = dInfoDate
                    Dr.Item("HostName") = sHostName
                    If DT.Rows.Count <= MaxRecordDemo Or IsDemo = False Then
                        Dr.Item("HostMAC") = sMac
                        ' Six fields in fixed order: user type, SN, user name, unit, usage time,
                        ' then billing.
                        Dr.Item("UserType") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("SN") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("UserName") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("Unit") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("UsageTime") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        ' Adding 2 skips the comma and the character after it, and Len - 2 drops
                        ' the last two characters. For a remainder "30m,[12])", UsageTime is "30m"
                        ' and Billing is "12".
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 2)
                        Dr.Item("Billing") = Left(sString, Len(sString) - 2)
                    Else
                        Dr.Item("UserName") = "Demo"
                    End If
                    DT.Rows.Add(Dr)
                    Dim returnCmdBuilder As New OleDb.OleDbCommandBuilder(DatAdapter)
                    Dim insertCommand As OleDb.OleDbCommand = returnCmdBuilder.GetInsertCommand()
                    DatAdapter.InsertCommand = insertCommand
                    DatAdapter.Update(dbDs, "AccCreated")
                Case "Account Activate"
                    Dim cmd As New OleDb.OleDbCommand("SELECT * FROM AccActivated", ConProductAccess)
                    DatAdapter.SelectCommand = cmd
                    ConProductAccess.Open()
                    Dim dbDs = New DataSet("AccActivated")
                    DatAdapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
                    dbDs.Clear()
                    DatAdapter.Fill(dbDs, "AccActivated")
                    DT = dbDs.Tables("AccActivated")
                    Dr = DT.NewRow
                    Dr.Item("DataOra") = dInfoDate
                    Dr.Item("HostName") = sHostName
                    If DT.Rows.Count <= MaxRecordDemo Or IsDemo = False Then
                        Dr.Item("HostMAC") = sMac
                        ' Four fields: user name, user IP, user MAC and interface type. The last
                        ' one loses its final character, the closing parenthesis.
                        Dr.Item("UserName") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("UserIP") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("UserMAC") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("InterfaceType") = Left(sString, Len(sString) - 1)
                    End If
                    DT.Rows.Add(Dr)
                    Dim returnCmdBuilder As New OleDb.OleDbCommandBuilder(DatAdapter)
                    Dim insertCommand As OleDb.OleDbCommand = returnCmdBuilder.GetInsertCommand()
                    DatAdapter.InsertCommand = insertCommand
                    DatAdapter.Update(dbDs, "AccActivated")
                Case "Subscriber Trace"
                    Dim cmd As New OleDb.OleDbCommand("SELECT * FROM Trace", ConProductAccess)
                    DatAdapter.SelectCommand = cmd
                    ConProductAccess.Open()
                    Dim dbDs = New DataSet("Trace")
                    DatAdapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
                    dbDs.Clear()
                    DatAdapter.Fill(dbDs, "Trace")
                    DT = dbDs.Tables("Trace")
                    Dr = DT.NewRow
                    Dr.Item("DataOra") = dInfoDate
                    Dr.Item("HostName") = sHostName
                    If DT.Rows.Count <= MaxRecordDemo Or IsDemo = False Then
                        Dr.Item("HostMAC") = sMac
                        ' Thirteen comma-separated fields in fixed order. LoginTime and LogOutTime
                        ' pass through toDate, and the final TxCount loses its last character
                        ' before Val.
                        Dr.Item("UserType") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("EventType") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("SN") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("UserName") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("UserIP") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("UserMAC") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("InterfaceType") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("LoginTime") = toDate(Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1))
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("LogOutTime") = toDate(Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1))
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("UsageTime") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("LeftTime") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("RxCount") = Val(Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1))
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("TxCount") = Val(Left(sString, Len(sString) - 1))
                    Else
                        ' Above the demo ceiling, EventType and UserIP get the literal "Demo".
                        Dr.Item("EventType") = "Demo"
                        Dr.Item("UserIP") = "Demo"
                    End If
                    DT.Rows.Add(Dr)
                    Dim returnCmdBuilder As New OleDb.OleDbCommandBuilder(DatAdapter)
                    Dim insertCommand As OleDb.OleDbCommand = returnCmdBuilder.GetInsertCommand()
                    DatAdapter.InsertCommand = insertCommand
                    DatAdapter.Update(dbDs, "Trace")
                Case "Billing Log"
                    Dim cmd As New OleDb.OleDbCommand("SELECT * FROM Billing", ConProductAccess)
                    DatAdapter.SelectCommand = cmd
                    ConProductAccess.Open()
                    Dim dbDs = New DataSet("Billing")
                    DatAdapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
                    dbDs.Clear()
                    DatAdapter.Fill(dbDs, "Billing")
                    DT = dbDs.Tables("Billing")
                    Dr = DT.NewRow
                    Dr.Item("DataOra") = dInfoDate
                    Dr.Item("HostName") = sHostName
                    If DT.Rows.Count <= MaxRecordDemo Or IsDemo = False Then
                        Dr.Item("HostMAC") = sMac
                        ' Fields are type, SN and user name, then a bracketed billing value, then
                        ' units, usage time, bill and payment.
                        Dr.Item("UserType") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("SN") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("Username") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        ' The jump goes to the next "[" rather than past the comma. For
                        ' "u1,[A],2,30m,5,Paid)": Username is "u1" and Billing is "A". Adding 2
                        ' after "]" also skips the comma, giving Units "2", UsageTime "30m", Bill
                        ' "5" and Payment "Paid".
                        sString = Mid(sString, InStr(sString, "[", CompareMethod.Binary) + 1)
                        Dr.Item("Billing") = Left(sString, InStr(sString, "]", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, "]", CompareMethod.Binary) + 2)
                        Dr.Item("Units") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("UsageTime") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("Bill") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        Dr.Item("Payment") = Left(sString, Len(sString) - 1)
                    End If
                    DT.Rows.Add(Dr)
                    Dim returnCmdBuilder As New OleDb.OleDbCommandBuilder(DatAdapter)
                    Dim insertCommand As OleDb.OleDbCommand = returnCmdBuilder.GetInsertCommand()
                    DatAdapter.InsertCommand = insertCommand
                    DatAdapter.Update(dbDs, "Billing")
                Case "LAN Devices Information"
                    Dim cmd As New OleDb.OleDbCommand("SELECT * FROM DeviceInfo", ConProductAccess)
                    DatAdapter.SelectCommand = cmd
                    ConProductAccess.Open()
                    Dim dbDs = New DataSet("DeviceInfo")
                    DatAdapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
                    dbDs.Clear()
                    DatAdapter.Fill(dbDs, "DeviceInfo")
                    DT = dbDs.Tables("DeviceInfo")
                    Dr = DT.NewRow
                    Dr.Item("DataOra") = dInfoDate
                    Dr.Item("HostName") = sHostName
                    If DT.Rows.Count <= MaxRecordDemo Or IsDemo = False Then
                        Dr.Item("HostMAC") = sMac
                        ' Header is "count,first,last)", followed by one "(name,status)" group per
                        ' device. A count of zero stores only the header row.
                        DeviceNr = Val(Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1))
                        Dr.Item("DeviceNr") = DeviceNr
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        StartNr = Val(Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1))
                        Dr.Item("StartNr") = StartNr
                        sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                        EndNr = Val(Left(sString, InStr(sString, ")", CompareMethod.Binary) - 1))
                        Dr.Item("EndNr") = EndNr
                        sString = Mid(sString, InStr(sString, ")", CompareMethod.Binary) + 1)
                        If DeviceNr = 0 Then
                            DT.Rows.Add(Dr)
                        Else
                            ' Same template loop as the wireless branch: one copied row per index,
                            ' with DeviceName ending at the comma and Status ending at ")".
                            For i = StartNr To EndNr
                                sString = Trim(sString)
                                If Left(sString, 1) = "(" Then sString = Mid(sString, 2)
                                Dr.Item("DeviceName") = Left(sString, InStr(sString, ",", CompareMethod.Binary) - 1)
                                sString = Mid(sString, InStr(sString, ",", CompareMethod.Binary) + 1)
                                Dr.Item("Status") = Left(sString, InStr(sString, ")", CompareMethod.Binary) - 1)
                                sString = Mid(sString, InStr(sString, ")", CompareMethod.Binary) + 1)
                                DT.Rows.Add(Dr.ItemArray)
                            Next
                        End If
                    Else
                        DT.Rows.Add(Dr)
                    End If
                    Dim returnCmdBuilder As New OleDb.OleDbCommandBuilder(DatAdapter)
                    Dim insertCommand As OleDb.OleDbCommand = returnCmdBuilder.GetInsertCommand()
                    DatAdapter.InsertCommand = insertCommand
                    DatAdapter.Update(dbDs, "DeviceInfo")
                Case "LAN Devices Alarm"
                    Dim cmd As New OleDb.OleDbCommand("SELECT * FROM DeviceAlarm", ConProductAccess)
                    DatAdapter.SelectCommand = cmd
                    ConProductAccess.Open()
                    Dim dbDs = New DataSet("DeviceAlarm")
                    DatAdapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
                    dbDs.Clear()
                    DatAdapter.Fill(dbDs, "DeviceAlarm")
                    DT = dbDs.Tables("DeviceAlarm")
                    Dr = DT.NewRow
                    Dr.Item("DataOra") = dInfoDate
                    Dr.Item("HostName") = sHostName
                    If DT.Rows.Count <= MaxRecordDemo Or IsDemo = False Then
                        Dr.Item("HostMAC") = sMac
                        ' The whole remaining field text, minus its last character, is the device
                        ' name.
                        Dr.Item("DeviceName") = Left(sString, Len(sString) - 1)
                    End If
                    DT.Rows.Add(Dr)
                    Dim returnCmdBuilder As New OleDb.OleDbCommandBuilder(DatAdapter)
                    Dim insertCommand As OleDb.OleDbCommand = returnCmdBuilder.GetInsertCommand()
                    DatAdapter.InsertCommand = insertCommand
                    DatAdapter.Update(dbDs, "DeviceAlarm")
            End Select

        Catch ex As Exception
            ' Errors from parsing, opening or updating are written to the trace listeners and the
            ' message is not stored. Execution then continues to the cleanup below.
            System.Diagnostics.Trace.TraceError(ex.ToString)
        End Try
        ' This cleanup runs whether or not the first Try succeeded. Closing a connection that was
        ' never opened, as happens for an unmatched event or an early parse failure, has no
        ' effect.
        Try
            DatAdapter.Dispose()
            ConProductAccess.Close()
        Catch Exc As Exception
            ' A failure while releasing the adapter or connection halts in an attached debugger.
            System.Diagnostics.Debugger.Break()
        End Try

    End Sub
    ''' <summary>
    ''' Searches the whole text for "-N-", with N from 0 to 7, and returns the matching syslog
    ''' severity label. Lower numbers are tested first, so text containing both "-3-" and "-6-"
    ''' returns "Error (3)". The search is not tied to a position, so a marker inside a host name or
    ''' message body also matches. Text with no marker returns "UNKNOWN".
    ''' </summary>
    Public Function GetSyslogPriority(ByVal sSyslog As String) As String
        Dim r As String
        If InStr(sSyslog, "-0-") <> 0 Then
            r = "Emergency (0)"
        ElseIf InStr(sSyslog, "-1-") <> 0 Then
            r = "Alert (1)"
        ElseIf InStr(sSyslog, "-2-") <> 0 Then
            r = "Critical (2)"
        ElseIf InStr(sSyslog, "-3-") <> 0 Then
            r = "Error (3)"
        ElseIf InStr(sSyslog, "-4-") <> 0 Then
            r = "Warning (4)"
        ElseIf InStr(sSyslog, "-5-") <> 0 Then
            r = "Notice (5)"
        ElseIf InStr(sSyslog, "-6-") <> 0 Then
            r = "Info (6)"
        ElseIf InStr(sSyslog, "-7-") <> 0 Then
            r = "Debug (7)"
        Else
            r = "UNKNOWN"
        End If
        Return r
    End Function
    ''' <summary>
    ''' Builds "&lt;year&gt; &lt;DateString&gt;" and converts it to DateTime through an implicit
    ''' string conversion, so DateString must carry no year and must begin with a month token
    ''' followed by a space. With no space, Left receives -1 and throws to the caller, which is
    ''' FillLog's Catch.
    ''' </summary>
    Public Function toDate(ByVal DateString As String) As DateTime
        ' Text whose month token is "dec", in any letter case, is dated to the previous year when
        ' the clock reads January. Any other combination uses the current year.
        If LCase(Left(DateString, InStr(DateString, " ") - 1)) = "dec" And Val(Format(Now, "MM")) = 1 Then
            ' Subtraction binds tighter than &, so the year is reduced by 1 before the strings are
            ' joined.
            Return Val(Format(Now, "yyyy")) - 1 & " " & DateString
        Else
            Return Format(Now, "yyyy") & " " & DateString
        End If

    End Function

End Module

Partial Public Class AccessLogDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SyslogInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LanRxOk() As String
            Get
                Try 
                    Return CType(Me(Me.tableSyslogInfo.LanRxOkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LanRxOk' in table 'SyslogInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSyslogInfo.LanRxOkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LanTxEr() As String
            Get
                Try 
                    Return CType(Me(Me.tableSyslogInfo.LanTxErColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LanTxEr' in table 'SyslogInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSyslogInfo.LanTxErColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LanRxEr() As String
            Get
                Try 
                    Return CType(Me(Me.tableSyslogInfo.LanRxErColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LanRxEr' in table 'SyslogInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSyslogInfo.LanRxErColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WirelessTxOk() As String
            Get
                Try 
                    Return CType(Me(Me.tableSyslogInfo.WirelessTxOkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WirelessTxOk' in table 'SyslogInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSyslogInfo.WirelessTxOkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WirelessRxOk() As String
            Get
                Try 
                    Return CType(Me(Me.tableSyslogInfo.WirelessRxOkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WirelessRxOk' in table 'SyslogInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSyslogInfo.WirelessRxOkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WirelessTxEr() As String
            Get
                Try 
                    Return CType(Me(Me.tableSyslogInfo.WirelessTxErColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WirelessTxEr' in table 'SyslogInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSyslogInfo.WirelessTxErColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WirelessRxEr() As String
            Get
                Try 
                    Return CType(Me(Me.tableSyslogInfo.WirelessRxErColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WirelessRxEr' in table 'SyslogInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSyslogInfo.WirelessRxErColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSendTimeNull() As Boolean
            Return Me.IsNull(Me.tableSyslogInfo.SendTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSendTimeNull()
            Me(Me.tableSyslogInfo.SendTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHostNameNull() As Boolean
            Return Me.IsNull(Me.tableSyslogInfo.HostNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHostNameNull()
            Me(Me.tableSyslogInfo.HostNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHostMACNull() As Boolean
            Return Me.IsNull(Me.tableSyslogInfo.HostMACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHostMACNull()
            Me(Me.tableSyslogInfo.HostMACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUpTimeNull() As Boolean
            Return Me.IsNull(Me.tableSyslogInfo.UpTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUpTimeNull()
            Me(Me.tableSyslogInfo.UpTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocationNameNull() As Boolean
            Return Me.IsNull(Me.tableSyslogInfo.LocationNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocationNameNull()
            Me(Me.tableSyslogInfo.LocationNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWanTxOkNull() As Boolean
            Return Me.IsNull(Me.tableSyslogInfo.WanTxOkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWanTxOkNull()
            Me(Me.tableSyslogInfo.WanTxOkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWanRxOkNull() As Boolean
            Return Me.IsNull(Me.tableSyslogInfo.WanRxOkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWanRxOkNull()
            Me(Me.tableSyslogInfo.WanRxOkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWanTxErNull() As Boolean
            Return Me.IsNull(Me.tableSyslogInfo.WanTxErColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWanTxErNull()
            Me(Me.tableSyslogInfo.WanTxErColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWanRxErNull() As Boolean
            Return Me.IsNull(Me.tableSyslogInfo.WanRxErColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWanRxErNull()
            Me(Me.tableSyslogInfo.WanRxErColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLanTxOkNull() As Boolean
            Return Me.IsNull(Me.tableSyslogInfo.LanTxOkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLanTxOkNull()
            Me(Me.tableSyslogInfo.LanTxOkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLanRxOkNull() As Boolean
            Return Me.IsNull(Me.tableSyslogInfo.LanRxOkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLanRxOkNull()
            Me(Me.tableSyslogInfo.LanRxOkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLanTxErNull() As Boolean
            Return Me.IsNull(Me.tableSyslogInfo.LanTxErColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLanTxErNull()
            Me(Me.tableSyslogInfo.LanTxErColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLanRxErNull() As Boolean
            Return Me.IsNull(Me.tableSyslogInfo.LanRxErColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLanRxErNull()
            Me(Me.tableSyslogInfo.LanRxErColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWirelessTxOkNull() As Boolean
            Return Me.IsNull(Me.tableSyslogInfo.WirelessTxOkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWirelessTxOkNull()
            Me(Me.tableSyslogInfo.WirelessTxOkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWirelessRxOkNull() As Boolean
            Return Me.IsNull(Me.tableSyslogInfo.WirelessRxOkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWirelessRxOkNull()
            Me(Me.tableSyslogInfo.WirelessRxOkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWirelessTxErNull() As Boolean
            Return Me.IsNull(Me.tableSyslogInfo.WirelessTxErColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWirelessTxErNull()
            Me(Me.tableSyslogInfo.WirelessTxErColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWirelessRxErNull() As Boolean
            Return Me.IsNull(Me.tableSyslogInfo.WirelessRxErColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWirelessRxErNull()
            Me(Me.tableSyslogInfo.WirelessRxErColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TraceRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrace As TraceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrace = CType(Me.Table,TraceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataOra() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrace.DataOraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataOra' in table 'Trace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrace.DataOraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HostName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrace.HostNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HostName' in table 'Trace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrace.HostNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HostMAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrace.HostMACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HostMAC' in table 'Trace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrace.HostMACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrace.UserTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserType' in table 'Trace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrace.UserTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EventType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrace.EventTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventType' in table 'Trace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrace.EventTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SN() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrace.SNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SN' in table 'Trace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrace.SNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrace.UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserName' in table 'Trace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrace.UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrace.UserIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserIP' in table 'Trace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrace.UserIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserMAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrace.UserMACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserMAC' in table 'Trace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrace.UserMACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InterfaceType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrace.InterfaceTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InterfaceType' in table 'Trace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrace.InterfaceTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoginTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrace.LoginTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoginTime' in table 'Trace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrace.LoginTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LogoutTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTrace.LogoutTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogoutTime' in table 'Trace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrace.LogoutTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UsageTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrace.UsageTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsageTime' in table 'Trace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrace.UsageTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeftTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrace.LeftTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftTime' in table 'Trace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrace.LeftTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RxCount() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrace.RxCountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RxCount' in table 'Trace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrace.RxCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TxCount() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrace.TxCountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TxCount' in table 'Trace' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrace.TxCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataOraNull() As Boolean
            Return Me.IsNull(Me.tableTrace.DataOraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataOraNull()
            Me(Me.tableTrace.DataOraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHostNameNull() As Boolean
            Return Me.IsNull(Me.tableTrace.HostNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHostNameNull()
            Me(Me.tableTrace.HostNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHostMACNull() As Boolean
            Return Me.IsNull(Me.tableTrace.HostMACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHostMACNull()
            Me(Me.tableTrace.HostMACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserTypeNull() As Boolean
            Return Me.IsNull(Me.tableTrace.UserTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserTypeNull()
            Me(Me.tableTrace.UserTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEventTypeNull() As Boolean
            Return Me.IsNull(Me.tableTrace.EventTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEventTypeNull()
            Me(Me.tableTrace.EventTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSNNull() As Boolean
            Return Me.IsNull(Me.tableTrace.SNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSNNull()
            Me(Me.tableTrace.SNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserNameNull() As Boolean
            Return Me.IsNull(Me.tableTrace.UserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserNameNull()
            Me(Me.tableTrace.UserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserIPNull() As Boolean
            Return Me.IsNull(Me.tableTrace.UserIPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserIPNull()
            Me(Me.tableTrace.UserIPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserMACNull() As Boolean
            Return Me.IsNull(Me.tableTrace.UserMACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserMACNull()
            Me(Me.tableTrace.UserMACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInterfaceTypeNull() As Boolean
            Return Me.IsNull(Me.tableTrace.InterfaceTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInterfaceTypeNull()
            Me(Me.tableTrace.InterfaceTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoginTimeNull() As Boolean
            Return Me.IsNull(Me.tableTrace.LoginTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoginTimeNull()
            Me(Me.tableTrace.LoginTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogoutTimeNull() As Boolean
            Return Me.IsNull(Me.tableTrace.LogoutTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogoutTimeNull()
            Me(Me.tableTrace.LogoutTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUsageTimeNull() As Boolean
            Return Me.IsNull(Me.tableTrace.UsageTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUsageTimeNull()
            Me(Me.tableTrace.UsageTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeftTimeNull() As Boolean
            Return Me.IsNull(Me.tableTrace.LeftTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeftTimeNull()
            Me(Me.tableTrace.LeftTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRxCountNull() As Boolean
            Return Me.IsNull(Me.tableTrace.RxCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRxCountNull()
            Me(Me.tableTrace.RxCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTxCountNull() As Boolean
            Return Me.IsNull(Me.tableTrace.TxCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTxCountNull()
            Me(Me.tableTrace.TxCountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class WirelessRow
        Inherits Global.System.Data.DataRow
        
        Private tableWireless As WirelessDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWireless = CType(Me.Table,WirelessDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataOra() As Date
            Get
                Try 
                    Return CType(Me(Me.tableWireless.DataOraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataOra' in table 'Wireless' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWireless.DataOraColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

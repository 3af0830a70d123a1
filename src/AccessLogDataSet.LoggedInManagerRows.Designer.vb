Option Strict Off
Option Explicit On

Partial Public Class AccessLogDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Rappresenta la classe di elenco della tabella typed per i dati di DeviceInfo.
    '''</summary>
    Partial Public Class DeviceInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeviceNameNull()
            Me(Me.tableDeviceInfo.DeviceNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableDeviceInfo.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableDeviceInfo.StatusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Rappresenta la classe di elenco della tabella typed per i dati di LoggedIn.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class LoggedInRow
        Inherits Global.System.Data.DataRow
        
        Private tableLoggedIn As LoggedInDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLoggedIn = CType(Me.Table,LoggedInDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataOra() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLoggedIn.DataOraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataOra' in table 'LoggedIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoggedIn.DataOraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HostName() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoggedIn.HostNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HostName' in table 'LoggedIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoggedIn.HostNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HostMAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoggedIn.HostMACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HostMAC' in table 'LoggedIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoggedIn.HostMACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserType() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoggedIn.UserTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserType' in table 'LoggedIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoggedIn.UserTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NrUsers() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLoggedIn.NrUsersColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NrUsers' in table 'LoggedIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoggedIn.NrUsersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartNr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLoggedIn.StartNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartNr' in table 'LoggedIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoggedIn.StartNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndNr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLoggedIn.EndNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndNr' in table 'LoggedIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoggedIn.EndNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoggedIn.UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserName' in table 'LoggedIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoggedIn.UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoggedIn.UserIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserIP' in table 'LoggedIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoggedIn.UserIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserMAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoggedIn.UserMACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserMAC' in table 'LoggedIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoggedIn.UserMACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InterfaceType() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoggedIn.InterfaceTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InterfaceType' in table 'LoggedIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoggedIn.InterfaceTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoginTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoggedIn.LoginTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoginTime' in table 'LoggedIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoggedIn.LoginTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RxCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLoggedIn.RxCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RxCount' in table 'LoggedIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoggedIn.RxCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TxCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLoggedIn.TxCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TxCount' in table 'LoggedIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoggedIn.TxCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataOraNull() As Boolean
            Return Me.IsNull(Me.tableLoggedIn.DataOraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataOraNull()
            Me(Me.tableLoggedIn.DataOraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHostNameNull() As Boolean
            Return Me.IsNull(Me.tableLoggedIn.HostNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHostNameNull()
            Me(Me.tableLoggedIn.HostNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHostMACNull() As Boolean
            Return Me.IsNull(Me.tableLoggedIn.HostMACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHostMACNull()
            Me(Me.tableLoggedIn.HostMACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserTypeNull() As Boolean
            Return Me.IsNull(Me.tableLoggedIn.UserTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserTypeNull()
            Me(Me.tableLoggedIn.UserTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNrUsersNull() As Boolean
            Return Me.IsNull(Me.tableLoggedIn.NrUsersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNrUsersNull()
            Me(Me.tableLoggedIn.NrUsersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartNrNull() As Boolean
            Return Me.IsNull(Me.tableLoggedIn.StartNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartNrNull()
            Me(Me.tableLoggedIn.StartNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndNrNull() As Boolean
            Return Me.IsNull(Me.tableLoggedIn.EndNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndNrNull()
            Me(Me.tableLoggedIn.EndNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserNameNull() As Boolean
            Return Me.IsNull(Me.tableLoggedIn.UserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserNameNull()
            Me(Me.tableLoggedIn.UserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserIPNull() As Boolean
            Return Me.IsNull(Me.tableLoggedIn.UserIPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserIPNull()
            Me(Me.tableLoggedIn.UserIPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserMACNull() As Boolean
            Return Me.IsNull(Me.tableLoggedIn.UserMACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserMACNull()
            Me(Me.tableLoggedIn.UserMACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInterfaceTypeNull() As Boolean
            Return Me.IsNull(Me.tableLoggedIn.InterfaceTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInterfaceTypeNull()
            Me(Me.tableLoggedIn.InterfaceTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoginTimeNull() As Boolean
            Return Me.IsNull(Me.tableLoggedIn.LoginTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoginTimeNull()
            Me(Me.tableLoggedIn.LoginTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRxCountNull() As Boolean
            Return Me.IsNull(Me.tableLoggedIn.RxCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRxCountNull()
            Me(Me.tableLoggedIn.RxCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTxCountNull() As Boolean
            Return Me.IsNull(Me.tableLoggedIn.TxCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTxCountNull()
            Me(Me.tableLoggedIn.TxCountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Rappresenta la classe di elenco della tabella typed per i dati di Manager.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ManagerRow
        Inherits Global.System.Data.DataRow
        
        Private tableManager As ManagerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableManager = CType(Me.Table,ManagerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataOra() As Date
            Get
                Try 
                    Return CType(Me(Me.tableManager.DataOraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataOra' in table 'Manager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManager.DataOraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HostName() As String
            Get
                Try 
                    Return CType(Me(Me.tableManager.HostNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HostName' in table 'Manager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManager.HostNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HostMAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableManager.HostMACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HostMAC' in table 'Manager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManager.HostMACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableManager.UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserName' in table 'Manager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManager.UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableManager.UserIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserIP' in table 'Manager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManager.UserIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableManager.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'Manager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManager.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataOraNull() As Boolean
            Return Me.IsNull(Me.tableManager.DataOraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataOraNull()
            Me(Me.tableManager.DataOraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHostNameNull() As Boolean
            Return Me.IsNull(Me.tableManager.HostNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHostNameNull()
            Me(Me.tableManager.HostNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHostMACNull() As Boolean
            Return Me.IsNull(Me.tableManager.HostMACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHostMACNull()
            Me(Me.tableManager.HostMACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserNameNull() As Boolean
            Return Me.IsNull(Me.tableManager.UserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserNameNull()
            Me(Me.tableManager.UserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserIPNull() As Boolean
            Return Me.IsNull(Me.tableManager.UserIPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserIPNull()
            Me(Me.tableManager.UserIPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableManager.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableManager.StatusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Rappresenta la classe di elenco della tabella typed per i dati di SyslogInfo.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SyslogInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableSyslogInfo As SyslogInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSyslogInfo = CType(Me.Table,SyslogInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SendTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSyslogInfo.SendTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SendTime' in table 'SyslogInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSyslogInfo.SendTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HostName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSyslogInfo.HostNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HostName' in table 'SyslogInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSyslogInfo.HostNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HostMAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSyslogInfo.HostMACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HostMAC' in table 'SyslogInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSyslogInfo.HostMACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableSyslogInfo.UpTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpTime' in table 'SyslogInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSyslogInfo.UpTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSyslogInfo.LocationNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationName' in table 'SyslogInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSyslogInfo.LocationNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WanTxOk() As String
            Get
                Try 
                    Return CType(Me(Me.tableSyslogInfo.WanTxOkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WanTxOk' in table 'SyslogInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSyslogInfo.WanTxOkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WanRxOk() As String
            Get
                Try 
                    Return CType(Me(Me.tableSyslogInfo.WanRxOkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WanRxOk' in table 'SyslogInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSyslogInfo.WanRxOkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WanTxEr() As String
            Get
                Try 
                    Return CType(Me(Me.tableSyslogInfo.WanTxErColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WanTxEr' in table 'SyslogInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSyslogInfo.WanTxErColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WanRxEr() As String
            Get
                Try 
                    Return CType(Me(Me.tableSyslogInfo.WanRxErColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WanRxEr' in table 'SyslogInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSyslogInfo.WanRxErColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LanTxOk() As String
            Get
                Try 
                    Return CType(Me(Me.tableSyslogInfo.LanTxOkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LanTxOk' in table 'SyslogInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSyslogInfo.LanTxOkColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class AccessLogDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Each delegate pairs with the event argument class of the same prefix. Handlers get the row
    ''' and the DataRowAction from that argument, while sender carries the raising object.
    ''' </summary>
    Public Delegate Sub BootRowChangeEventHandler(ByVal sender As Object, ByVal e As BootRowChangeEvent)
    
    Public Delegate Sub SyslogInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As SyslogInfoRowChangeEvent)
    
    Public Delegate Sub DeviceInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As DeviceInfoRowChangeEvent)
    
    Public Delegate Sub DeviceAlarmRowChangeEventHandler(ByVal sender As Object, ByVal e As DeviceAlarmRowChangeEvent)
    
    Public Delegate Sub AccCreatedRowChangeEventHandler(ByVal sender As Object, ByVal e As AccCreatedRowChangeEvent)
    
    Public Delegate Sub AccActivatedRowChangeEventHandler(ByVal sender As Object, ByVal e As AccActivatedRowChangeEvent)
    
    Public Delegate Sub WirelessRowChangeEventHandler(ByVal sender As Object, ByVal e As WirelessRowChangeEvent)
    
    Public Delegate Sub ManagerRowChangeEventHandler(ByVal sender As Object, ByVal e As ManagerRowChangeEvent)
    
    Public Delegate Sub LoggedInRowChangeEventHandler(ByVal sender As Object, ByVal e As LoggedInRowChangeEvent)
    
    Public Delegate Sub TraceRowChangeEventHandler(ByVal sender As Object, ByVal e As TraceRowChangeEvent)
    
    Public Delegate Sub BillingRowChangeEventHandler(ByVal sender As Object, ByVal e As BillingRowChangeEvent)
    
    Partial Public Class WirelessRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HostName() As String
            Get
                Try 
                    ' The cast fails with InvalidCastException when the cell holds DBNull, and
                    ' that failure is rethrown as StrongTypingException with the original kept as
                    ' the inner exception. This getter never returns Nothing, so callers check
                    ' IsHostNameNull before reading.
                    Return CType(Me(Me.tableWireless.HostNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HostName' in table 'Wireless' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through the row indexer, so the column's DataType and constraints apply
                ' and the table's column change events fire. To clear the value, use
                ' SetHostNameNull rather than assigning here.
                Me(Me.tableWireless.HostNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HostMAC() As String
            Get
                Try 
                    ' Same contract as HostName: a DBNull cell throws StrongTypingException
                    ' instead of returning Nothing, so check IsHostMACNull first.
                    Return CType(Me(Me.tableWireless.HostMACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HostMAC' in table 'Wireless' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWireless.HostMACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NrUsers() As Integer
            Get
                Try 
                    ' A null count does not come back as 0. DBNull makes the cast throw, so
                    ' IsNrUsersNull must be checked before reading NrUsers.
                    Return CType(Me(Me.tableWireless.NrUsersColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NrUsers' in table 'Wireless' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWireless.NrUsersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartNr() As Integer
            Get
                Try 
                    ' StartNr and EndNr are separate cells with separate null helpers, so either
                    ' can be DBNull while the other holds a value, and each needs its own null
                    ' check.
                    Return CType(Me(Me.tableWireless.StartNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartNr' in table 'Wireless' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWireless.StartNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndNr() As Integer
            Get
                Try 
                    ' Nothing here ties EndNr to StartNr. A row can hold an EndNr smaller than its
                    ' StartNr, so any range logic has to check the order itself.
                    Return CType(Me(Me.tableWireless.EndNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndNr' in table 'Wireless' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWireless.EndNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Strenght() As String
            Get
                Try 
                    ' Strenght, Quality and Speed are held as strings, so a caller that compares
                    ' them as numbers has to parse them first. A DBNull cell throws here instead
                    ' of giving an empty string.
                    Return CType(Me(Me.tableWireless.StrenghtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Strenght' in table 'Wireless' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWireless.StrenghtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quality() As String
            Get
                Try 
                    ' A DBNull Quality throws StrongTypingException, so use IsQualityNull to tell
                    ' "no reading" apart from an empty string.
                    Return CType(Me(Me.tableWireless.QualityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quality' in table 'Wireless' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWireless.QualityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Speed() As String
            Get
                Try 
                    ' A DBNull Speed throws StrongTypingException on read, so check IsSpeedNull
                    ' first.
                    Return CType(Me(Me.tableWireless.SpeedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Speed' in table 'Wireless' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWireless.SpeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserMAC() As String
            Get
                Try 
                    ' Same contract as HostMAC: check IsUserMACNull before reading, because a
                    ' DBNull cell throws here.
                    Return CType(Me(Me.tableWireless.UserMACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserMAC' in table 'Wireless' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWireless.UserMACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataOraNull() As Boolean
            ' True when the DataOra cell holds DBNull. This is the typed way to test that cell
            ' before reading it through the row indexer.
            Return Me.IsNull(Me.tableWireless.DataOraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataOraNull()
            ' Stores DBNull.Value rather than Nothing, so IsDataOraNull reports True afterwards.
            ' If the column does not allow nulls, this assignment throws NoNullAllowedException.
            Me(Me.tableWireless.DataOraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHostNameNull() As Boolean
            Return Me.IsNull(Me.tableWireless.HostNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHostNameNull()
            ' After this, reading HostName throws StrongTypingException until a value is set
            ' again.
            Me(Me.tableWireless.HostNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHostMACNull() As Boolean
            Return Me.IsNull(Me.tableWireless.HostMACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHostMACNull()
            Me(Me.tableWireless.HostMACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNrUsersNull() As Boolean
            Return Me.IsNull(Me.tableWireless.NrUsersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNrUsersNull()
            ' After this, reading NrUsers throws instead of returning 0, and IsNrUsersNull reports
            ' True.
            Me(Me.tableWireless.NrUsersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartNrNull() As Boolean
            Return Me.IsNull(Me.tableWireless.StartNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartNrNull()
            ' After this, StartNr throws on read until a new value is assigned, and EndNr is left
            ' unchanged.
            Me(Me.tableWireless.StartNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndNrNull() As Boolean
            Return Me.IsNull(Me.tableWireless.EndNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndNrNull()
            ' After this, EndNr throws on read until a new value is assigned, and StartNr is left
            ' unchanged.
            Me(Me.tableWireless.EndNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrenghtNull() As Boolean
            Return Me.IsNull(Me.tableWireless.StrenghtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrenghtNull()
            ' Clears Strenght to DBNull, so later reads throw StrongTypingException instead of
            ' returning the old text.
            Me(Me.tableWireless.StrenghtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQualityNull() As Boolean
            Return Me.IsNull(Me.tableWireless.QualityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQualityNull()
            Me(Me.tableWireless.QualityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpeedNull() As Boolean
            Return Me.IsNull(Me.tableWireless.SpeedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpeedNull()
            Me(Me.tableWireless.SpeedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserMACNull() As Boolean
            Return Me.IsNull(Me.tableWireless.UserMACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserMACNull()
            Me(Me.tableWireless.UserMACColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AccActivatedRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AccActivatedRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AccActivatedRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Row and action are stored exactly as passed, with no null check, so Row is Nothing
            ' whenever the raiser passes Nothing.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AccActivatedRow
            Get
                ' When Action is Delete and the row has already been removed, reading its typed
                ' properties throws DeletedRowInaccessibleException, so handlers check RowState
                ' before reading values.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Handlers branch on this to tell an add from a change, delete, commit or
                ' rollback. The same row can arrive several times with different actions.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AccCreatedRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AccCreatedRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AccCreatedRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stores the created-account row and action as given, with no null check, like the
            ' other row event argument classes.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AccCreatedRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class WirelessRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As WirelessRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As WirelessRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stores the wireless row as given. On a deleted row, handlers must not read its typed
            ' properties.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As WirelessRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ManagerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ManagerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ManagerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stores the manager row and action as given, with no null check.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ManagerRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LoggedInRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LoggedInRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LoggedInRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stores the logged-in row and action as given, with no null check.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LoggedInRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TraceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TraceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TraceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stores the trace row and action as given, with no null check.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TraceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BillingRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As BillingRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As BillingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stores the billing row and action as given, with no null check.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As BillingRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BootRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As BootRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As BootRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stores the boot row and action as given, with no null check.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As BootRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DeviceAlarmRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DeviceAlarmRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DeviceAlarmRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stores the device alarm row and action as given, with no null check.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DeviceAlarmRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DeviceInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DeviceInfoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DeviceInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stores the device info row and action as given, with no null check.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DeviceInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SyslogInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SyslogInfoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SyslogInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stores the syslog info row and action as given, with no null check.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SyslogInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class

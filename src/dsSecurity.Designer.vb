Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Public Class dsSecurity
    Inherits Global.System.Data.DataSet

    Private tableControlsToRoles As ControlsToRolesDataTable

    Private tableControlsToUsers As ControlsToUsersDataTable

    Private tableUsers As UsersDataTable

    Private tableSecLog As SecLogDataTable

    Private tableRoles As RolesDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property ControlsToRoles() As ControlsToRolesDataTable
        Get
            Return Me.tableControlsToRoles
        End Get
    End Property

    Public ReadOnly Property ControlsToUsers() As ControlsToUsersDataTable
        Get
            Return Me.tableControlsToUsers
        End Get
    End Property

    Public ReadOnly Property Users() As UsersDataTable
        Get
            Return Me.tableUsers
        End Get
    End Property

    Public ReadOnly Property SecLog() As SecLogDataTable
        Get
            Return Me.tableSecLog
        End Get
    End Property

    Public ReadOnly Property Roles() As RolesDataTable
        Get
            Return Me.tableRoles
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "dsSecurity"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSecurity.xsd"
        Me.EnforceConstraints = true
        Me.tableControlsToRoles = New ControlsToRolesDataTable()
        MyBase.Tables.Add(Me.tableControlsToRoles)
        Me.tableControlsToUsers = New ControlsToUsersDataTable()
        MyBase.Tables.Add(Me.tableControlsToUsers)
        Me.tableUsers = New UsersDataTable()
        MyBase.Tables.Add(Me.tableUsers)
        Me.tableSecLog = New SecLogDataTable()
        MyBase.Tables.Add(Me.tableSecLog)
        Me.tableRoles = New RolesDataTable()
        MyBase.Tables.Add(Me.tableRoles)
    End Sub

    Public Delegate Sub ControlsToRolesRowChangeEventHandler(ByVal sender As Object, ByVal e As ControlsToRolesRowChangeEvent)

    Public Delegate Sub ControlsToUsersRowChangeEventHandler(ByVal sender As Object, ByVal e As ControlsToUsersRowChangeEvent)

    Public Delegate Sub UsersRowChangeEventHandler(ByVal sender As Object, ByVal e As UsersRowChangeEvent)

    Public Delegate Sub SecLogRowChangeEventHandler(ByVal sender As Object, ByVal e As SecLogRowChangeEvent)

    Public Delegate Sub RolesRowChangeEventHandler(ByVal sender As Object, ByVal e As RolesRowChangeEvent)

    Public Class ControlsToRolesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ControlsToRolesRow)

        Private columnid As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ControlsToRoles"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public Event ControlsToRolesRowChanging As ControlsToRolesRowChangeEventHandler

        Public Event ControlsToRolesRowChanged As ControlsToRolesRowChangeEventHandler

        Public Event ControlsToRolesRowDeleting As ControlsToRolesRowChangeEventHandler

        Public Event ControlsToRolesRowDeleted As ControlsToRolesRowChangeEventHandler

        Private Sub InitClass()
            MyBase.Columns.Add("FKRole", GetType(Integer)).AllowDBNull = false
            MyBase.Columns.Add("MainMenuItem", GetType(String)).AllowDBNull = false
            MyBase.Columns.Add("SubMenuItem", GetType(String))
            MyBase.Columns.Add("SubSubMenuItem", GetType(String))
            MyBase.Columns.Add("Description", GetType(String))
            MyBase.Columns.Add("Invisible", GetType(Boolean)).AllowDBNull = false
            MyBase.Columns.Add("Disabled", GetType(Boolean)).AllowDBNull = false
            MyBase.Columns("Invisible").DefaultValue = false
            MyBase.Columns("Disabled").DefaultValue = false
            Me.columnid = MyBase.Columns.Add("id", GetType(Integer))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ControlsToRolesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ControlsToRolesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ControlsToRolesRowChangedEvent) Is Nothing) Then RaiseEvent ControlsToRolesRowChanged(Me, New ControlsToRolesRowChangeEvent(CType(e.Row,ControlsToRolesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ControlsToRolesRowChangingEvent) Is Nothing) Then RaiseEvent ControlsToRolesRowChanging(Me, New ControlsToRolesRowChangeEvent(CType(e.Row,ControlsToRolesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ControlsToRolesRowDeletedEvent) Is Nothing) Then RaiseEvent ControlsToRolesRowDeleted(Me, New ControlsToRolesRowChangeEvent(CType(e.Row,ControlsToRolesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ControlsToRolesRowDeletingEvent) Is Nothing) Then RaiseEvent ControlsToRolesRowDeleting(Me, New ControlsToRolesRowChangeEvent(CType(e.Row,ControlsToRolesRow), e.Action))
        End Sub
    End Class

    Public Class ControlsToRolesRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class ControlsToRolesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ControlsToRolesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ControlsToRolesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ControlsToRolesRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class ControlsToUsersDataTable
        Inherits Global.System.Data.TypedTableBase(Of ControlsToUsersRow)

        Private columnid As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ControlsToUsers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public Event ControlsToUsersRowChanging As ControlsToUsersRowChangeEventHandler

        Public Event ControlsToUsersRowChanged As ControlsToUsersRowChangeEventHandler

        Public Event ControlsToUsersRowDeleting As ControlsToUsersRowChangeEventHandler

        Public Event ControlsToUsersRowDeleted As ControlsToUsersRowChangeEventHandler

        Private Sub InitClass()
            MyBase.Columns.Add("UserName", GetType(String)).AllowDBNull = false
            MyBase.Columns.Add("MainMenuItem", GetType(String)).AllowDBNull = false
            MyBase.Columns.Add("SubMenuItem", GetType(String))
            MyBase.Columns.Add("SubSubMenuItem", GetType(String))
            MyBase.Columns.Add("Description", GetType(String))
            MyBase.Columns.Add("txtLUPUser", GetType(String))
            MyBase.Columns.Add("dteLUPDate", GetType(Date))
            Me.columnid = MyBase.Columns.Add("id", GetType(Integer))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ControlsToUsersRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ControlsToUsersRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ControlsToUsersRowChangedEvent) Is Nothing) Then RaiseEvent ControlsToUsersRowChanged(Me, New ControlsToUsersRowChangeEvent(CType(e.Row,ControlsToUsersRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ControlsToUsersRowChangingEvent) Is Nothing) Then RaiseEvent ControlsToUsersRowChanging(Me, New ControlsToUsersRowChangeEvent(CType(e.Row,ControlsToUsersRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ControlsToUsersRowDeletedEvent) Is Nothing) Then RaiseEvent ControlsToUsersRowDeleted(Me, New ControlsToUsersRowChangeEvent(CType(e.Row,ControlsToUsersRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ControlsToUsersRowDeletingEvent) Is Nothing) Then RaiseEvent ControlsToUsersRowDeleting(Me, New ControlsToUsersRowChangeEvent(CType(e.Row,ControlsToUsersRow), e.Action))
        End Sub
    End Class

    Public Class ControlsToUsersRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class ControlsToUsersRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ControlsToUsersRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ControlsToUsersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ControlsToUsersRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class UsersDataTable
        Inherits Global.System.Data.TypedTableBase(Of UsersRow)

        Private columnUserID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Users"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public Event UsersRowChanging As UsersRowChangeEventHandler

        Public Event UsersRowChanged As UsersRowChangeEventHandler

        Public Event UsersRowDeleting As UsersRowChangeEventHandler

        Public Event UsersRowDeleted As UsersRowChangeEventHandler

        Private Sub InitClass()
            Me.columnUserID = MyBase.Columns.Add("UserID", GetType(Integer))
            MyBase.Columns.Add("Name", GetType(String)).AllowDBNull = false
            MyBase.Columns.Add("Pwd", GetType(String))
            MyBase.Columns.Add("UserGuid", GetType(Global.System.Guid))
            MyBase.Columns.Add("Status", GetType(Long))
            MyBase.Columns.Add("dbServer", GetType(String))
            MyBase.Columns.Add("NewPwd", GetType(Boolean))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUserID}, true))
            Me.columnUserID.AutoIncrement = true
            Me.columnUserID.AutoIncrementSeed = -1
            Me.columnUserID.AutoIncrementStep = -1
            Me.columnUserID.AllowDBNull = false
            Me.columnUserID.ReadOnly = true
            Me.columnUserID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UsersRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UsersRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UsersRowChangedEvent) Is Nothing) Then RaiseEvent UsersRowChanged(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UsersRowChangingEvent) Is Nothing) Then RaiseEvent UsersRowChanging(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UsersRowDeletedEvent) Is Nothing) Then RaiseEvent UsersRowDeleted(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UsersRowDeletingEvent) Is Nothing) Then RaiseEvent UsersRowDeleting(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
        End Sub
    End Class

    Public Class UsersRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class UsersRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As UsersRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As UsersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As UsersRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class SecLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of SecLogRow)

        Private columnid As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SecLog"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public Event SecLogRowChanging As SecLogRowChangeEventHandler

        Public Event SecLogRowChanged As SecLogRowChangeEventHandler

        Public Event SecLogRowDeleting As SecLogRowChangeEventHandler

        Public Event SecLogRowDeleted As SecLogRowChangeEventHandler

        Private Sub InitClass()
            Me.columnid = MyBase.Columns.Add("id", GetType(Long))
            MyBase.Columns.Add("System", GetType(String))
            MyBase.Columns.Add("LoggedUser", GetType(String))
            MyBase.Columns.Add("NetworkUser", GetType(String))
            MyBase.Columns.Add("UserMachine", GetType(String))
            MyBase.Columns.Add("logDate", GetType(Date))
            MyBase.Columns.Add("Action", GetType(String))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SecLogRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SecLogRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SecLogRowChangedEvent) Is Nothing) Then RaiseEvent SecLogRowChanged(Me, New SecLogRowChangeEvent(CType(e.Row,SecLogRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SecLogRowChangingEvent) Is Nothing) Then RaiseEvent SecLogRowChanging(Me, New SecLogRowChangeEvent(CType(e.Row,SecLogRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SecLogRowDeletedEvent) Is Nothing) Then RaiseEvent SecLogRowDeleted(Me, New SecLogRowChangeEvent(CType(e.Row,SecLogRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SecLogRowDeletingEvent) Is Nothing) Then RaiseEvent SecLogRowDeleting(Me, New SecLogRowChangeEvent(CType(e.Row,SecLogRow), e.Action))
        End Sub
    End Class

    Public Class SecLogRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class SecLogRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SecLogRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SecLogRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SecLogRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class RolesDataTable
        Inherits Global.System.Data.TypedTableBase(Of RolesRow)

        Private columnid As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Roles"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public Event RolesRowChanging As RolesRowChangeEventHandler

        Public Event RolesRowChanged As RolesRowChangeEventHandler

        Public Event RolesRowDeleting As RolesRowChangeEventHandler

        Public Event RolesRowDeleted As RolesRowChangeEventHandler

        Private Sub InitClass()
            MyBase.Columns.Add("RoleID", GetType(Integer))
            Me.columnid = MyBase.Columns.Add("id", GetType(Integer))
            MyBase.Columns.Add("RoleName", GetType(String))
            MyBase.Columns.Add("RoleSeed", GetType(Integer))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RolesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RolesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RolesRowChangedEvent) Is Nothing) Then RaiseEvent RolesRowChanged(Me, New RolesRowChangeEvent(CType(e.Row,RolesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RolesRowChangingEvent) Is Nothing) Then RaiseEvent RolesRowChanging(Me, New RolesRowChangeEvent(CType(e.Row,RolesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RolesRowDeletedEvent) Is Nothing) Then RaiseEvent RolesRowDeleted(Me, New RolesRowChangeEvent(CType(e.Row,RolesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RolesRowDeletingEvent) Is Nothing) Then RaiseEvent RolesRowDeleting(Me, New RolesRowChangeEvent(CType(e.Row,RolesRow), e.Action))
        End Sub
    End Class

    Public Class RolesRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class RolesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As RolesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As RolesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As RolesRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Public Class dsValueLists
    Inherits Global.System.Data.DataSet

    Private tabletblValueList As tblValueListDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property tblValueList() As tblValueListDataTable
        Get
            Return Me.tabletblValueList
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "dsValueLists"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsValueLists.xsd"
        Me.EnforceConstraints = true
        Me.tabletblValueList = New tblValueListDataTable()
        MyBase.Tables.Add(Me.tabletblValueList)
    End Sub

    Public Delegate Sub tblValueListRowChangeEventHandler(ByVal sender As Object, ByVal e As tblValueListRowChangeEvent)

    Public Class tblValueListDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblValueListRow)

        Private columnid As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblValueList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public Event tblValueListRowChanging As tblValueListRowChangeEventHandler

        Public Event tblValueListRowChanged As tblValueListRowChangeEventHandler

        Public Event tblValueListRowDeleting As tblValueListRowChangeEventHandler

        Public Event tblValueListRowDeleted As tblValueListRowChangeEventHandler

        Private Sub InitClass()
            Me.columnid = MyBase.Columns.Add("id", GetType(Long))
            MyBase.Columns.Add("tDescriptor", GetType(String)).AllowDBNull = false
            MyBase.Columns.Add("tDes1", GetType(String))
            MyBase.Columns.Add("tDes2", GetType(String))
            MyBase.Columns.Add("tValue", GetType(String))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblValueListRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblValueListRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblValueListRowChangedEvent) Is Nothing) Then RaiseEvent tblValueListRowChanged(Me, New tblValueListRowChangeEvent(CType(e.Row,tblValueListRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblValueListRowChangingEvent) Is Nothing) Then RaiseEvent tblValueListRowChanging(Me, New tblValueListRowChangeEvent(CType(e.Row,tblValueListRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblValueListRowDeletedEvent) Is Nothing) Then RaiseEvent tblValueListRowDeleted(Me, New tblValueListRowChangeEvent(CType(e.Row,tblValueListRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblValueListRowDeletingEvent) Is Nothing) Then RaiseEvent tblValueListRowDeleting(Me, New tblValueListRowChangeEvent(CType(e.Row,tblValueListRow), e.Action))
        End Sub
    End Class

    Public Class tblValueListRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class tblValueListRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblValueListRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblValueListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblValueListRow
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

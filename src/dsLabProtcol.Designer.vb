Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Public Class dsLabProtcol
    Inherits Global.System.Data.DataSet

    Private tabletblLabProtocol As tblLabProtocolDataTable

    Private tablelstDistinctLabProtocol As lstDistinctLabProtocolDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property tblLabProtocol() As tblLabProtocolDataTable
        Get
            Return Me.tabletblLabProtocol
        End Get
    End Property

    Public ReadOnly Property lstDistinctLabProtocol() As lstDistinctLabProtocolDataTable
        Get
            Return Me.tablelstDistinctLabProtocol
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "dsLabProtcol"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsLabProtcol.xsd"
        Me.EnforceConstraints = true
        Me.tabletblLabProtocol = New tblLabProtocolDataTable()
        MyBase.Tables.Add(Me.tabletblLabProtocol)
        Me.tablelstDistinctLabProtocol = New lstDistinctLabProtocolDataTable()
        MyBase.Tables.Add(Me.tablelstDistinctLabProtocol)
    End Sub

    Public Delegate Sub tblLabProtocolRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLabProtocolRowChangeEvent)

    Public Delegate Sub lstDistinctLabProtocolRowChangeEventHandler(ByVal sender As Object, ByVal e As lstDistinctLabProtocolRowChangeEvent)

    Public Class tblLabProtocolDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblLabProtocolRow)

        Private columnid As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblLabProtocol"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public Event tblLabProtocolRowChanging As tblLabProtocolRowChangeEventHandler

        Public Event tblLabProtocolRowChanged As tblLabProtocolRowChangeEventHandler

        Public Event tblLabProtocolRowDeleting As tblLabProtocolRowChangeEventHandler

        Public Event tblLabProtocolRowDeleted As tblLabProtocolRowChangeEventHandler

        Private Sub InitClass()
            Me.columnid = MyBase.Columns.Add("id", GetType(Long))
            MyBase.Columns.Add("tTariffCode", GetType(String))
            MyBase.Columns.Add("tComboCode", GetType(String))
            MyBase.Columns.Add("tPrimaryIndicator", GetType(String))
            MyBase.Columns.Add("tUnits", GetType(Decimal))
            MyBase.Columns.Add("tCompulsary", GetType(String))
            MyBase.Columns.Add("SeqNo", GetType(Integer))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblLabProtocolRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblLabProtocolRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblLabProtocolRowChangedEvent) Is Nothing) Then RaiseEvent tblLabProtocolRowChanged(Me, New tblLabProtocolRowChangeEvent(CType(e.Row,tblLabProtocolRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblLabProtocolRowChangingEvent) Is Nothing) Then RaiseEvent tblLabProtocolRowChanging(Me, New tblLabProtocolRowChangeEvent(CType(e.Row,tblLabProtocolRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblLabProtocolRowDeletedEvent) Is Nothing) Then RaiseEvent tblLabProtocolRowDeleted(Me, New tblLabProtocolRowChangeEvent(CType(e.Row,tblLabProtocolRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblLabProtocolRowDeletingEvent) Is Nothing) Then RaiseEvent tblLabProtocolRowDeleting(Me, New tblLabProtocolRowChangeEvent(CType(e.Row,tblLabProtocolRow), e.Action))
        End Sub
    End Class

    Public Class tblLabProtocolRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class tblLabProtocolRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblLabProtocolRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblLabProtocolRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblLabProtocolRow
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

    Public Class lstDistinctLabProtocolDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstDistinctLabProtocolRow)

        Private columntTariffCode As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "lstDistinctLabProtocol"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property tTariffCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTariffCode
            End Get
        End Property

        Public Event lstDistinctLabProtocolRowChanging As lstDistinctLabProtocolRowChangeEventHandler

        Public Event lstDistinctLabProtocolRowChanged As lstDistinctLabProtocolRowChangeEventHandler

        Public Event lstDistinctLabProtocolRowDeleting As lstDistinctLabProtocolRowChangeEventHandler

        Public Event lstDistinctLabProtocolRowDeleted As lstDistinctLabProtocolRowChangeEventHandler

        Private Sub InitClass()
            Me.columntTariffCode = MyBase.Columns.Add("tTariffCode", GetType(String))
            MyBase.Columns.Add("tTariffDesc", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstDistinctLabProtocolRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstDistinctLabProtocolRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.lstDistinctLabProtocolRowChangedEvent) Is Nothing) Then RaiseEvent lstDistinctLabProtocolRowChanged(Me, New lstDistinctLabProtocolRowChangeEvent(CType(e.Row,lstDistinctLabProtocolRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.lstDistinctLabProtocolRowChangingEvent) Is Nothing) Then RaiseEvent lstDistinctLabProtocolRowChanging(Me, New lstDistinctLabProtocolRowChangeEvent(CType(e.Row,lstDistinctLabProtocolRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.lstDistinctLabProtocolRowDeletedEvent) Is Nothing) Then RaiseEvent lstDistinctLabProtocolRowDeleted(Me, New lstDistinctLabProtocolRowChangeEvent(CType(e.Row,lstDistinctLabProtocolRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.lstDistinctLabProtocolRowDeletingEvent) Is Nothing) Then RaiseEvent lstDistinctLabProtocolRowDeleting(Me, New lstDistinctLabProtocolRowChangeEvent(CType(e.Row,lstDistinctLabProtocolRow), e.Action))
        End Sub
    End Class

    Public Class lstDistinctLabProtocolRow
        Inherits Global.System.Data.DataRow

        Private tablelstDistinctLabProtocol As lstDistinctLabProtocolDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstDistinctLabProtocol = CType(Me.Table,lstDistinctLabProtocolDataTable)
        End Sub

        Public Property tTariffCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstDistinctLabProtocol.tTariffCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTariffCode' in table 'lstDistinctLabProtocol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstDistinctLabProtocol.tTariffCodeColumn) = value
            End Set
        End Property
    End Class

    Public Class lstDistinctLabProtocolRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As lstDistinctLabProtocolRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As lstDistinctLabProtocolRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As lstDistinctLabProtocolRow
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

Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Public Class dsSchemeLimit
    Inherits Global.System.Data.DataSet

    Private tabletblSchemeLimit As tblSchemeLimitDataTable

    Private tabletblSchemeTable As tblSchemeTableDataTable

    Private tablelstDistinctTariff As lstDistinctTariffDataTable

    Private tabletblValueList As tblValueListDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property tblSchemeLimit() As tblSchemeLimitDataTable
        Get
            Return Me.tabletblSchemeLimit
        End Get
    End Property

    Public ReadOnly Property tblSchemeTable() As tblSchemeTableDataTable
        Get
            Return Me.tabletblSchemeTable
        End Get
    End Property

    Public ReadOnly Property lstDistinctTariff() As lstDistinctTariffDataTable
        Get
            Return Me.tablelstDistinctTariff
        End Get
    End Property

    Public ReadOnly Property tblValueList() As tblValueListDataTable
        Get
            Return Me.tabletblValueList
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "dsSchemeLimit"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSchemeLimit.xsd"
        Me.EnforceConstraints = true
        Me.tabletblSchemeLimit = New tblSchemeLimitDataTable()
        MyBase.Tables.Add(Me.tabletblSchemeLimit)
        Me.tabletblSchemeTable = New tblSchemeTableDataTable()
        MyBase.Tables.Add(Me.tabletblSchemeTable)
        Me.tablelstDistinctTariff = New lstDistinctTariffDataTable()
        MyBase.Tables.Add(Me.tablelstDistinctTariff)
        Me.tabletblValueList = New tblValueListDataTable()
        MyBase.Tables.Add(Me.tabletblValueList)
    End Sub

    Public Delegate Sub tblSchemeLimitRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSchemeLimitRowChangeEvent)

    Public Delegate Sub tblSchemeTableRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSchemeTableRowChangeEvent)

    Public Delegate Sub lstDistinctTariffRowChangeEventHandler(ByVal sender As Object, ByVal e As lstDistinctTariffRowChangeEvent)

    Public Delegate Sub tblValueListRowChangeEventHandler(ByVal sender As Object, ByVal e As tblValueListRowChangeEvent)

    Public Class tblSchemeLimitDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSchemeLimitRow)

        Private columnID_SchemeLimit1 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblSchemeLimit"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public Event tblSchemeLimitRowChanging As tblSchemeLimitRowChangeEventHandler

        Public Event tblSchemeLimitRowChanged As tblSchemeLimitRowChangeEventHandler

        Public Event tblSchemeLimitRowDeleting As tblSchemeLimitRowChangeEventHandler

        Public Event tblSchemeLimitRowDeleted As tblSchemeLimitRowChangeEventHandler

        Private Sub InitClass()
            MyBase.Columns.Add("ID_SchemeLimit", GetType(Long))
            MyBase.Columns.Add("tTariffCode", GetType(String)).AllowDBNull = false
            MyBase.Columns.Add("FK_AddInfoID", GetType(Long))
            MyBase.Columns.Add("tCRType", GetType(String)).AllowDBNull = false
            MyBase.Columns.Add("tRuleDesc", GetType(String))
            MyBase.Columns.Add("tParm1", GetType(String))
            MyBase.Columns.Add("tParm2", GetType(String))
            MyBase.Columns.Add("tParm3", GetType(String))
            MyBase.Columns.Add("tParm4", GetType(String))
            MyBase.Columns.Add("tParm5", GetType(String))
            MyBase.Columns.Add("tparm6", GetType(String))
            MyBase.Columns.Add("tparm7", GetType(String))
            MyBase.Columns.Add("tParm8", GetType(String))
            MyBase.Columns.Add("tStatus", GetType(String))
            MyBase.Columns.Add("FK_MesCodeID", GetType(Long))
            MyBase.Columns.Add("tNormalMessage", GetType(String))
            MyBase.Columns.Add("tOverideMessage", GetType(String))
            Me.columnID_SchemeLimit1 = MyBase.Columns.Add("ID_SchemeLimit1", GetType(Long))
            MyBase.Columns.Add("FK_SchemeID", GetType(Long))
            MyBase.Columns.Add("tSchemeCode", GetType(String))
            MyBase.Columns.Add("OptionCode", GetType(String))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_SchemeLimit1}, true))
            Me.columnID_SchemeLimit1.AutoIncrement = true
            Me.columnID_SchemeLimit1.AutoIncrementSeed = -1
            Me.columnID_SchemeLimit1.AutoIncrementStep = -1
            Me.columnID_SchemeLimit1.AllowDBNull = false
            Me.columnID_SchemeLimit1.ReadOnly = true
            Me.columnID_SchemeLimit1.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSchemeLimitRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSchemeLimitRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblSchemeLimitRowChangedEvent) Is Nothing) Then RaiseEvent tblSchemeLimitRowChanged(Me, New tblSchemeLimitRowChangeEvent(CType(e.Row,tblSchemeLimitRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblSchemeLimitRowChangingEvent) Is Nothing) Then RaiseEvent tblSchemeLimitRowChanging(Me, New tblSchemeLimitRowChangeEvent(CType(e.Row,tblSchemeLimitRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblSchemeLimitRowDeletedEvent) Is Nothing) Then RaiseEvent tblSchemeLimitRowDeleted(Me, New tblSchemeLimitRowChangeEvent(CType(e.Row,tblSchemeLimitRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblSchemeLimitRowDeletingEvent) Is Nothing) Then RaiseEvent tblSchemeLimitRowDeleting(Me, New tblSchemeLimitRowChangeEvent(CType(e.Row,tblSchemeLimitRow), e.Action))
        End Sub
    End Class

    Public Class tblSchemeLimitRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class tblSchemeLimitRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblSchemeLimitRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblSchemeLimitRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblSchemeLimitRow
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

    Public Class tblSchemeTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSchemeTableRow)

        Private columnid As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblSchemeTable"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public Event tblSchemeTableRowChanging As tblSchemeTableRowChangeEventHandler

        Public Event tblSchemeTableRowChanged As tblSchemeTableRowChangeEventHandler

        Public Event tblSchemeTableRowDeleting As tblSchemeTableRowChangeEventHandler

        Public Event tblSchemeTableRowDeleted As tblSchemeTableRowChangeEventHandler

        Private Sub InitClass()
            Me.columnid = MyBase.Columns.Add("id", GetType(Long))
            MyBase.Columns.Add("tSchemeCode", GetType(String)).AllowDBNull = false
            MyBase.Columns.Add("tSchemeName", GetType(String)).AllowDBNull = false
            MyBase.Columns.Add("tOption", GetType(String))
            MyBase.Columns.Add("tOtionName", GetType(String))
            MyBase.Columns.Add("tXrefCode", GetType(String))
            MyBase.Columns.Add("tStatus", GetType(String))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSchemeTableRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSchemeTableRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblSchemeTableRowChangedEvent) Is Nothing) Then RaiseEvent tblSchemeTableRowChanged(Me, New tblSchemeTableRowChangeEvent(CType(e.Row,tblSchemeTableRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblSchemeTableRowChangingEvent) Is Nothing) Then RaiseEvent tblSchemeTableRowChanging(Me, New tblSchemeTableRowChangeEvent(CType(e.Row,tblSchemeTableRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblSchemeTableRowDeletedEvent) Is Nothing) Then RaiseEvent tblSchemeTableRowDeleted(Me, New tblSchemeTableRowChangeEvent(CType(e.Row,tblSchemeTableRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblSchemeTableRowDeletingEvent) Is Nothing) Then RaiseEvent tblSchemeTableRowDeleting(Me, New tblSchemeTableRowChangeEvent(CType(e.Row,tblSchemeTableRow), e.Action))
        End Sub
    End Class

    Public Class tblSchemeTableRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class tblSchemeTableRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblSchemeTableRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblSchemeTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblSchemeTableRow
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

    Public Class lstDistinctTariffDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstDistinctTariffRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "lstDistinctTariff"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public Event lstDistinctTariffRowChanging As lstDistinctTariffRowChangeEventHandler

        Public Event lstDistinctTariffRowChanged As lstDistinctTariffRowChangeEventHandler

        Public Event lstDistinctTariffRowDeleting As lstDistinctTariffRowChangeEventHandler

        Public Event lstDistinctTariffRowDeleted As lstDistinctTariffRowChangeEventHandler

        Private Sub InitClass()
            MyBase.Columns.Add("tTariffCode", GetType(String))
            MyBase.Columns.Add("Des", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstDistinctTariffRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstDistinctTariffRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.lstDistinctTariffRowChangedEvent) Is Nothing) Then RaiseEvent lstDistinctTariffRowChanged(Me, New lstDistinctTariffRowChangeEvent(CType(e.Row,lstDistinctTariffRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.lstDistinctTariffRowChangingEvent) Is Nothing) Then RaiseEvent lstDistinctTariffRowChanging(Me, New lstDistinctTariffRowChangeEvent(CType(e.Row,lstDistinctTariffRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.lstDistinctTariffRowDeletedEvent) Is Nothing) Then RaiseEvent lstDistinctTariffRowDeleted(Me, New lstDistinctTariffRowChangeEvent(CType(e.Row,lstDistinctTariffRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.lstDistinctTariffRowDeletingEvent) Is Nothing) Then RaiseEvent lstDistinctTariffRowDeleting(Me, New lstDistinctTariffRowChangeEvent(CType(e.Row,lstDistinctTariffRow), e.Action))
        End Sub
    End Class

    Public Class lstDistinctTariffRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class lstDistinctTariffRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As lstDistinctTariffRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As lstDistinctTariffRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As lstDistinctTariffRow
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

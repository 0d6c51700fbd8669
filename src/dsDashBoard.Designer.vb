Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Public Class dsDashBoard
    Inherits Global.System.Data.DataSet

    Private tableViewLastBackup As ViewLastBackupDataTable

    Private tablelstMemberNumbers As lstMemberNumbersDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property ViewLastBackup() As ViewLastBackupDataTable
        Get
            Return Me.tableViewLastBackup
        End Get
    End Property

    Public ReadOnly Property lstMemberNumbers() As lstMemberNumbersDataTable
        Get
            Return Me.tablelstMemberNumbers
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "dsDashBoard"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsDashBoard.xsd"
        Me.EnforceConstraints = true
        Me.tableViewLastBackup = New ViewLastBackupDataTable()
        MyBase.Tables.Add(Me.tableViewLastBackup)
        Me.tablelstMemberNumbers = New lstMemberNumbersDataTable()
        MyBase.Tables.Add(Me.tablelstMemberNumbers)
    End Sub

    Public Delegate Sub ViewLastBackupRowChangeEventHandler(ByVal sender As Object, ByVal e As ViewLastBackupRowChangeEvent)

    Public Delegate Sub lstMemberNumbersRowChangeEventHandler(ByVal sender As Object, ByVal e As lstMemberNumbersRowChangeEvent)

    Public Class ViewLastBackupDataTable
        Inherits Global.System.Data.TypedTableBase(Of ViewLastBackupRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "ViewLastBackup"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public Event ViewLastBackupRowChanging As ViewLastBackupRowChangeEventHandler

        Public Event ViewLastBackupRowChanged As ViewLastBackupRowChangeEventHandler

        Public Event ViewLastBackupRowDeleting As ViewLastBackupRowChangeEventHandler

        Public Event ViewLastBackupRowDeleted As ViewLastBackupRowChangeEventHandler

        Private Sub InitClass()
            MyBase.Columns.Add("DataBase", GetType(String))
            MyBase.Columns.Add("Backup_Date", GetType(Date))
            MyBase.Columns.Add("Days_since_last_Backup", GetType(Integer))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ViewLastBackupRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ViewLastBackupRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ViewLastBackupRowChangedEvent) Is Nothing) Then RaiseEvent ViewLastBackupRowChanged(Me, New ViewLastBackupRowChangeEvent(CType(e.Row,ViewLastBackupRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ViewLastBackupRowChangingEvent) Is Nothing) Then RaiseEvent ViewLastBackupRowChanging(Me, New ViewLastBackupRowChangeEvent(CType(e.Row,ViewLastBackupRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ViewLastBackupRowDeletedEvent) Is Nothing) Then RaiseEvent ViewLastBackupRowDeleted(Me, New ViewLastBackupRowChangeEvent(CType(e.Row,ViewLastBackupRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ViewLastBackupRowDeletingEvent) Is Nothing) Then RaiseEvent ViewLastBackupRowDeleting(Me, New ViewLastBackupRowChangeEvent(CType(e.Row,ViewLastBackupRow), e.Action))
        End Sub
    End Class

    Public Class ViewLastBackupRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class ViewLastBackupRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ViewLastBackupRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ViewLastBackupRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ViewLastBackupRow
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

    Public Class lstMemberNumbersDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstMemberNumbersRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "lstMemberNumbers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public Event lstMemberNumbersRowChanging As lstMemberNumbersRowChangeEventHandler

        Public Event lstMemberNumbersRowChanged As lstMemberNumbersRowChangeEventHandler

        Public Event lstMemberNumbersRowDeleting As lstMemberNumbersRowChangeEventHandler

        Public Event lstMemberNumbersRowDeleted As lstMemberNumbersRowChangeEventHandler

        Private Sub InitClass()
            MyBase.Columns.Add("tOtionName", GetType(String))
            MyBase.Columns.Add("NoOfContract", GetType(Integer))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstMemberNumbersRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstMemberNumbersRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.lstMemberNumbersRowChangedEvent) Is Nothing) Then RaiseEvent lstMemberNumbersRowChanged(Me, New lstMemberNumbersRowChangeEvent(CType(e.Row,lstMemberNumbersRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.lstMemberNumbersRowChangingEvent) Is Nothing) Then RaiseEvent lstMemberNumbersRowChanging(Me, New lstMemberNumbersRowChangeEvent(CType(e.Row,lstMemberNumbersRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.lstMemberNumbersRowDeletedEvent) Is Nothing) Then RaiseEvent lstMemberNumbersRowDeleted(Me, New lstMemberNumbersRowChangeEvent(CType(e.Row,lstMemberNumbersRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.lstMemberNumbersRowDeletingEvent) Is Nothing) Then RaiseEvent lstMemberNumbersRowDeleting(Me, New lstMemberNumbersRowChangeEvent(CType(e.Row,lstMemberNumbersRow), e.Action))
        End Sub
    End Class

    Public Class lstMemberNumbersRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class lstMemberNumbersRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As lstMemberNumbersRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As lstMemberNumbersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As lstMemberNumbersRow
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

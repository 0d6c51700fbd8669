Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Public Class dsTariffAdd
    Inherits Global.System.Data.DataSet

    Private tabletblTariff As tblTariffDataTable

    Private tabletblModifier As tblModifierDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property tblTariff() As tblTariffDataTable
        Get
            Return Me.tabletblTariff
        End Get
    End Property

    Public ReadOnly Property tblModifier() As tblModifierDataTable
        Get
            Return Me.tabletblModifier
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "dsTariffAdd"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsTariffAdd.xsd"
        Me.EnforceConstraints = true
        Me.tabletblTariff = New tblTariffDataTable()
        MyBase.Tables.Add(Me.tabletblTariff)
        Me.tabletblModifier = New tblModifierDataTable()
        MyBase.Tables.Add(Me.tabletblModifier)
    End Sub

    Public Delegate Sub tblTariffRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTariffRowChangeEvent)

    Public Delegate Sub tblModifierRowChangeEventHandler(ByVal sender As Object, ByVal e As tblModifierRowChangeEvent)

    Public Class tblTariffDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblTariffRow)

        Private columnid As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblTariff"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Event tblTariffRowChanging As tblTariffRowChangeEventHandler

        Public Event tblTariffRowChanged As tblTariffRowChangeEventHandler

        Public Event tblTariffRowDeleting As tblTariffRowChangeEventHandler

        Public Event tblTariffRowDeleted As tblTariffRowChangeEventHandler

        Private Sub InitClass()
            Me.columnid = MyBase.Columns.Add("id", GetType(Long))
            MyBase.Columns.Add("tTariffCode", GetType(String)).AllowDBNull = false
            MyBase.Columns.Add("tTariffDesc", GetType(String))
            MyBase.Columns.Add("nTariffUnit", GetType(Decimal))
            MyBase.Columns.Add("dActiveDate", GetType(Date))
            MyBase.Columns.Add("dInActiveDate", GetType(Date))
            MyBase.Columns.Add("tTariffFeeStructure", GetType(String))
            MyBase.Columns.Add("tTafiffPriceStructure", GetType(String))
            MyBase.Columns.Add("FK_id_Dicipline", GetType(String))
            MyBase.Columns.Add("nTariffNHRPLAmt", GetType(Decimal))
            MyBase.Columns.Add("nSADAAmt", GetType(Decimal))
            MyBase.Columns.Add("nCOIIDamt", GetType(Decimal))
            MyBase.Columns.Add("nNVAamt", GetType(Decimal))
            MyBase.Columns.Add("fUnits", GetType(String))
            MyBase.Columns.Add("fMod", GetType(String))
            MyBase.Columns.Add("fHosp", GetType(String))
            MyBase.Columns.Add("fTooth", GetType(String))
            MyBase.Columns.Add("fGender", GetType(String))
            MyBase.Columns.Add("fAge", GetType(String))
            MyBase.Columns.Add("fPay", GetType(String))
            MyBase.Columns.Add("fSensitive", GetType(String))
            MyBase.Columns.Add("fCharge", GetType(String))
            MyBase.Columns.Add("fk_id_rule", GetType(Integer))
            MyBase.Columns.Add("fk_itteration", GetType(Integer))
            MyBase.Columns.Add("fk_id_Drule", GetType(Integer))
            MyBase.Columns.Add("fk_Ditteration", GetType(Integer))
            MyBase.Columns.Add("fk_id_Hrule", GetType(Integer))
            MyBase.Columns.Add("fk_Hitteration", GetType(Integer))
            MyBase.Columns.Add("fMeds", GetType(String))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblTariffRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTariffRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblTariffRowChangedEvent) Is Nothing) Then RaiseEvent tblTariffRowChanged(Me, New tblTariffRowChangeEvent(CType(e.Row,tblTariffRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblTariffRowChangingEvent) Is Nothing) Then RaiseEvent tblTariffRowChanging(Me, New tblTariffRowChangeEvent(CType(e.Row,tblTariffRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblTariffRowDeletedEvent) Is Nothing) Then RaiseEvent tblTariffRowDeleted(Me, New tblTariffRowChangeEvent(CType(e.Row,tblTariffRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblTariffRowDeletingEvent) Is Nothing) Then RaiseEvent tblTariffRowDeleting(Me, New tblTariffRowChangeEvent(CType(e.Row,tblTariffRow), e.Action))
        End Sub
    End Class

    Public Class tblTariffRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class tblTariffRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblTariffRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblTariffRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblTariffRow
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

    Public Class tblModifierDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblModifierRow)

        Private columnid As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblModifier"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public Event tblModifierRowChanging As tblModifierRowChangeEventHandler

        Public Event tblModifierRowChanged As tblModifierRowChangeEventHandler

        Public Event tblModifierRowDeleting As tblModifierRowChangeEventHandler

        Public Event tblModifierRowDeleted As tblModifierRowChangeEventHandler

        Private Sub InitClass()
            Me.columnid = MyBase.Columns.Add("id", GetType(Long))
            MyBase.Columns.Add("tModifierCode", GetType(String))
            MyBase.Columns.Add("tTariffCode", GetType(String))
            MyBase.Columns.Add("dActiveDate", GetType(Date))
            MyBase.Columns.Add("dInactiveDate", GetType(Date))
            MyBase.Columns.Add("fValueInd", GetType(String))
            MyBase.Columns.Add("fPercentageInd", GetType(String))
            MyBase.Columns.Add("nPercentage", GetType(String))
            MyBase.Columns.Add("nNHRPLamt", GetType(Decimal))
            MyBase.Columns.Add("nNHRPLMax", GetType(Decimal))
            MyBase.Columns.Add("nNHRPLMin", GetType(Decimal))
            MyBase.Columns.Add("nSADAAmt", GetType(Decimal))
            MyBase.Columns.Add("nSADAMax", GetType(Decimal))
            MyBase.Columns.Add("nSADAMin", GetType(Decimal))
            MyBase.Columns.Add("tLogUser", GetType(String))
            MyBase.Columns.Add("dLogDate", GetType(Date))
            MyBase.Columns.Add("tLogActivity", GetType(String))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblModifierRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblModifierRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblModifierRowChangedEvent) Is Nothing) Then RaiseEvent tblModifierRowChanged(Me, New tblModifierRowChangeEvent(CType(e.Row,tblModifierRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblModifierRowChangingEvent) Is Nothing) Then RaiseEvent tblModifierRowChanging(Me, New tblModifierRowChangeEvent(CType(e.Row,tblModifierRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblModifierRowDeletedEvent) Is Nothing) Then RaiseEvent tblModifierRowDeleted(Me, New tblModifierRowChangeEvent(CType(e.Row,tblModifierRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblModifierRowDeletingEvent) Is Nothing) Then RaiseEvent tblModifierRowDeleting(Me, New tblModifierRowChangeEvent(CType(e.Row,tblModifierRow), e.Action))
        End Sub
    End Class

    Public Class tblModifierRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class tblModifierRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblModifierRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblModifierRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblModifierRow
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

Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Public Class dsAdmin
    Inherits Global.System.Data.DataSet

    Private tabletblMed As tblMedDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property tblMed() As tblMedDataTable
        Get
            Return Me.tabletblMed
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "dsAdmin"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsAdmin.xsd"
        Me.EnforceConstraints = true
        Me.tabletblMed = New tblMedDataTable()
        MyBase.Tables.Add(Me.tabletblMed)
    End Sub

    Public Delegate Sub tblMedRowChangeEventHandler(ByVal sender As Object, ByVal e As tblMedRowChangeEvent)

    Public Class tblMedDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblMedRow)

        Private columnid As Global.System.Data.DataColumn

        Private columntNappiCode As Global.System.Data.DataColumn

        Private columntName As Global.System.Data.DataColumn

        Private columnnStrength As Global.System.Data.DataColumn

        Private columntUnit As Global.System.Data.DataColumn

        Private columnnQty As Global.System.Data.DataColumn

        Private columntDosage As Global.System.Data.DataColumn

        Private columntsize As Global.System.Data.DataColumn

        Private columndDateFrom As Global.System.Data.DataColumn

        Private columndDateTo As Global.System.Data.DataColumn

        Private columndPriceDateFrom As Global.System.Data.DataColumn

        Private columndPriceDateTo As Global.System.Data.DataColumn

        Private columntExclusion As Global.System.Data.DataColumn

        Private columntGenCode As Global.System.Data.DataColumn

        Private columntGenDesc As Global.System.Data.DataColumn

        Private columntGenManufacturer As Global.System.Data.DataColumn

        Private columntMims As Global.System.Data.DataColumn

        Private columnfCharge As Global.System.Data.DataColumn

        Private columnfWardChage As Global.System.Data.DataColumn

        Private columnfDispCharge As Global.System.Data.DataColumn

        Private columnfTheathreCharge As Global.System.Data.DataColumn

        Private columnAmt As Global.System.Data.DataColumn

        Private columnVAT As Global.System.Data.DataColumn

        Private columntSchedule As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblMed"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        Public ReadOnly Property tNappiCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntNappiCode
            End Get
        End Property

        Public ReadOnly Property tNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntName
            End Get
        End Property

        Public ReadOnly Property nStrengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnStrength
            End Get
        End Property

        Public ReadOnly Property tUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntUnit
            End Get
        End Property

        Public ReadOnly Property nQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnQty
            End Get
        End Property

        Public ReadOnly Property tDosageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntDosage
            End Get
        End Property

        Public ReadOnly Property tsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntsize
            End Get
        End Property

        Public ReadOnly Property dDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndDateFrom
            End Get
        End Property

        Public ReadOnly Property dDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndDateTo
            End Get
        End Property

        Public ReadOnly Property dPriceDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndPriceDateFrom
            End Get
        End Property

        Public ReadOnly Property dPriceDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndPriceDateTo
            End Get
        End Property

        Public ReadOnly Property tExclusionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntExclusion
            End Get
        End Property

        Public ReadOnly Property tGenCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntGenCode
            End Get
        End Property

        Public ReadOnly Property tGenDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntGenDesc
            End Get
        End Property

        Public ReadOnly Property tGenManufacturerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntGenManufacturer
            End Get
        End Property

        Public ReadOnly Property tMimsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntMims
            End Get
        End Property

        Public ReadOnly Property fChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfCharge
            End Get
        End Property

        Public ReadOnly Property fWardChageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfWardChage
            End Get
        End Property

        Public ReadOnly Property fDispChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfDispCharge
            End Get
        End Property

        Public ReadOnly Property fTheathreChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfTheathreCharge
            End Get
        End Property

        Public ReadOnly Property AmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmt
            End Get
        End Property

        Public ReadOnly Property VATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVAT
            End Get
        End Property

        Public ReadOnly Property tScheduleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSchedule
            End Get
        End Property

        Public Event tblMedRowChanging As tblMedRowChangeEventHandler

        Public Event tblMedRowChanged As tblMedRowChangeEventHandler

        Public Event tblMedRowDeleting As tblMedRowChangeEventHandler

        Public Event tblMedRowDeleted As tblMedRowChangeEventHandler

        Private Sub InitClass()
            Me.columnid = MyBase.Columns.Add("id", GetType(Long))
            Me.columntNappiCode = MyBase.Columns.Add("tNappiCode", GetType(String))
            Me.columntName = MyBase.Columns.Add("tName", GetType(String))
            Me.columnnStrength = MyBase.Columns.Add("nStrength", GetType(Decimal))
            Me.columntUnit = MyBase.Columns.Add("tUnit", GetType(String))
            Me.columnnQty = MyBase.Columns.Add("nQty", GetType(Decimal))
            Me.columntDosage = MyBase.Columns.Add("tDosage", GetType(String))
            Me.columntsize = MyBase.Columns.Add("tsize", GetType(String))
            Me.columndDateFrom = MyBase.Columns.Add("dDateFrom", GetType(Date))
            Me.columndDateTo = MyBase.Columns.Add("dDateTo", GetType(Date))
            Me.columndPriceDateFrom = MyBase.Columns.Add("dPriceDateFrom", GetType(Date))
            Me.columndPriceDateTo = MyBase.Columns.Add("dPriceDateTo", GetType(Date))
            Me.columntExclusion = MyBase.Columns.Add("tExclusion", GetType(String))
            Me.columntGenCode = MyBase.Columns.Add("tGenCode", GetType(String))
            Me.columntGenDesc = MyBase.Columns.Add("tGenDesc", GetType(String))
            Me.columntGenManufacturer = MyBase.Columns.Add("tGenManufacturer", GetType(String))
            Me.columntMims = MyBase.Columns.Add("tMims", GetType(String))
            Me.columnfCharge = MyBase.Columns.Add("fCharge", GetType(String))
            Me.columnfWardChage = MyBase.Columns.Add("fWardChage", GetType(String))
            Me.columnfDispCharge = MyBase.Columns.Add("fDispCharge", GetType(String))
            Me.columnfTheathreCharge = MyBase.Columns.Add("fTheathreCharge", GetType(String))
            Me.columnAmt = MyBase.Columns.Add("Amt", GetType(Decimal))
            Me.columnVAT = MyBase.Columns.Add("VAT", GetType(Decimal))
            Me.columntSchedule = MyBase.Columns.Add("tSchedule", GetType(String))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columntNappiCode.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblMedRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblMedRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblMedRowChangedEvent) Is Nothing) Then RaiseEvent tblMedRowChanged(Me, New tblMedRowChangeEvent(CType(e.Row,tblMedRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblMedRowChangingEvent) Is Nothing) Then RaiseEvent tblMedRowChanging(Me, New tblMedRowChangeEvent(CType(e.Row,tblMedRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblMedRowDeletedEvent) Is Nothing) Then RaiseEvent tblMedRowDeleted(Me, New tblMedRowChangeEvent(CType(e.Row,tblMedRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblMedRowDeletingEvent) Is Nothing) Then RaiseEvent tblMedRowDeleting(Me, New tblMedRowChangeEvent(CType(e.Row,tblMedRow), e.Action))
        End Sub
    End Class

    Public Class tblMedRow
        Inherits Global.System.Data.DataRow

        Private tabletblMed As tblMedDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMed = CType(Me.Table,tblMedDataTable)
        End Sub

        Public Property id() As Long
            Get
                Return CType(Me(Me.tabletblMed.idColumn),Long)
            End Get
            Set
                Me(Me.tabletblMed.idColumn) = value
            End Set
        End Property

        Public Property tNappiCode() As String
            Get
                Return CType(Me(Me.tabletblMed.tNappiCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblMed.tNappiCodeColumn) = value
            End Set
        End Property

        Public Property tName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMed.tNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tName' in table 'tblMed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMed.tNameColumn) = value
            End Set
        End Property

        Public Property nStrength() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblMed.nStrengthColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nStrength' in table 'tblMed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMed.nStrengthColumn) = value
            End Set
        End Property

        Public Property tUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMed.tUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tUnit' in table 'tblMed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMed.tUnitColumn) = value
            End Set
        End Property

        Public Property nQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblMed.nQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nQty' in table 'tblMed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMed.nQtyColumn) = value
            End Set
        End Property

        Public Property tDosage() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMed.tDosageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tDosage' in table 'tblMed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMed.tDosageColumn) = value
            End Set
        End Property

        Public Property tsize() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMed.tsizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tsize' in table 'tblMed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMed.tsizeColumn) = value
            End Set
        End Property

        Public Property dDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblMed.dDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDateFrom' in table 'tblMed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMed.dDateFromColumn) = value
            End Set
        End Property

        Public Property dDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblMed.dDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDateTo' in table 'tblMed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMed.dDateToColumn) = value
            End Set
        End Property

        Public Property dPriceDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblMed.dPriceDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dPriceDateFrom' in table 'tblMed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMed.dPriceDateFromColumn) = value
            End Set
        End Property

        Public Property dPriceDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblMed.dPriceDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dPriceDateTo' in table 'tblMed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMed.dPriceDateToColumn) = value
            End Set
        End Property

        Public Property tExclusion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMed.tExclusionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tExclusion' in table 'tblMed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMed.tExclusionColumn) = value
            End Set
        End Property

        Public Property tGenCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMed.tGenCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tGenCode' in table 'tblMed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMed.tGenCodeColumn) = value
            End Set
        End Property

        Public Property tGenDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMed.tGenDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tGenDesc' in table 'tblMed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMed.tGenDescColumn) = value
            End Set
        End Property

        Public Property tGenManufacturer() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMed.tGenManufacturerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tGenManufacturer' in table 'tblMed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMed.tGenManufacturerColumn) = value
            End Set
        End Property

        Public Property tMims() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMed.tMimsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tMims' in table 'tblMed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMed.tMimsColumn) = value
            End Set
        End Property

        Public Property fCharge() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMed.fChargeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fCharge' in table 'tblMed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMed.fChargeColumn) = value
            End Set
        End Property

        Public Property fWardChage() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMed.fWardChageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fWardChage' in table 'tblMed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMed.fWardChageColumn) = value
            End Set
        End Property

        Public Property fDispCharge() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMed.fDispChargeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fDispCharge' in table 'tblMed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMed.fDispChargeColumn) = value
            End Set
        End Property

        Public Property fTheathreCharge() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMed.fTheathreChargeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fTheathreCharge' in table 'tblMed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMed.fTheathreChargeColumn) = value
            End Set
        End Property

        Public Property Amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblMed.AmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amt' in table 'tblMed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMed.AmtColumn) = value
            End Set
        End Property

        Public Property VAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblMed.VATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VAT' in table 'tblMed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMed.VATColumn) = value
            End Set
        End Property

        Public Property tSchedule() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMed.tScheduleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tSchedule' in table 'tblMed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMed.tScheduleColumn) = value
            End Set
        End Property
    End Class

    Public Class tblMedRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblMedRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblMedRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblMedRow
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

Option Strict Off
Option Explicit On

Partial Public Class dsClinRules
    Inherits Global.System.Data.DataSet

    Public Delegate Sub tblClinRuleRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClinRuleRowChangeEvent)

    Public Delegate Sub lstDistinctTariffRowChangeEventHandler(ByVal sender As Object, ByVal e As lstDistinctTariffRowChangeEvent)

    Public Delegate Sub tblValueListRowChangeEventHandler(ByVal sender As Object, ByVal e As tblValueListRowChangeEvent)

    Public Delegate Sub lstDistinctTariffNoSchemeRowChangeEventHandler(ByVal sender As Object, ByVal e As lstDistinctTariffNoSchemeRowChangeEvent)

    Partial Public Class tblClinRuleDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblClinRuleRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tblClinRule"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property FK_TariffIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_TariffID
            End Get
        End Property

        Public ReadOnly Property tTariffCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTariffCode
            End Get
        End Property

        Public ReadOnly Property tRuleDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntRuleDesc
            End Get
        End Property

        Public ReadOnly Property tParm1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntParm1
            End Get
        End Property

        Public ReadOnly Property tParm2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntParm2
            End Get
        End Property

        Public ReadOnly Property tParm3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntParm3
            End Get
        End Property

        Public ReadOnly Property tParm4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntParm4
            End Get
        End Property

        Public ReadOnly Property tParm5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntParm5
            End Get
        End Property

        Public ReadOnly Property tparm6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntparm6
            End Get
        End Property

        Public ReadOnly Property tparm7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntparm7
            End Get
        End Property

        Public ReadOnly Property tParm8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntParm8
            End Get
        End Property

        Public ReadOnly Property tStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntStatus
            End Get
        End Property

        Public ReadOnly Property FK_MesCodeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_MesCodeID
            End Get
        End Property

        Public ReadOnly Property tNormalMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntNormalMessage
            End Get
        End Property

        Public ReadOnly Property tOverideMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntOverideMessage
            End Get
        End Property

        Public ReadOnly Property tCRTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntCRType
            End Get
        End Property

        Public ReadOnly Property FK_AddInfoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_AddInfoID
            End Get
        End Property

        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblClinRuleRow
            Get
                Return CType(Me.Rows(index),tblClinRuleRow)
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnFK_TariffID = MyBase.Columns("FK_TariffID")
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columntRuleDesc = MyBase.Columns("tRuleDesc")
            Me.columntParm1 = MyBase.Columns("tParm1")
            Me.columntParm2 = MyBase.Columns("tParm2")
            Me.columntParm3 = MyBase.Columns("tParm3")
            Me.columntParm4 = MyBase.Columns("tParm4")
            Me.columntParm5 = MyBase.Columns("tParm5")
            Me.columntparm6 = MyBase.Columns("tparm6")
            Me.columntparm7 = MyBase.Columns("tparm7")
            Me.columntParm8 = MyBase.Columns("tParm8")
            Me.columntStatus = MyBase.Columns("tStatus")
            Me.columnFK_MesCodeID = MyBase.Columns("FK_MesCodeID")
            Me.columntNormalMessage = MyBase.Columns("tNormalMessage")
            Me.columntOverideMessage = MyBase.Columns("tOverideMessage")
            Me.columntCRType = MyBase.Columns("tCRType")
            Me.columnFK_AddInfoID = MyBase.Columns("FK_AddInfoID")
            Me.columnID = MyBase.Columns("ID")
        End Sub

        Private Sub InitClass()
            Me.columnFK_TariffID = New Global.System.Data.DataColumn("FK_TariffID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_TariffID)
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
            Me.columntRuleDesc = New Global.System.Data.DataColumn("tRuleDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntRuleDesc)
            Me.columntParm1 = New Global.System.Data.DataColumn("tParm1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntParm1)
            Me.columntParm2 = New Global.System.Data.DataColumn("tParm2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntParm2)
            Me.columntParm3 = New Global.System.Data.DataColumn("tParm3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntParm3)
            Me.columntParm4 = New Global.System.Data.DataColumn("tParm4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntParm4)
            Me.columntParm5 = New Global.System.Data.DataColumn("tParm5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntParm5)
            Me.columntparm6 = New Global.System.Data.DataColumn("tparm6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntparm6)
            Me.columntparm7 = New Global.System.Data.DataColumn("tparm7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntparm7)
            Me.columntParm8 = New Global.System.Data.DataColumn("tParm8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntParm8)
            Me.columntStatus = New Global.System.Data.DataColumn("tStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntStatus)
            Me.columnFK_MesCodeID = New Global.System.Data.DataColumn("FK_MesCodeID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_MesCodeID)
            Me.columntNormalMessage = New Global.System.Data.DataColumn("tNormalMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntNormalMessage)
            Me.columntOverideMessage = New Global.System.Data.DataColumn("tOverideMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntOverideMessage)
            Me.columntCRType = New Global.System.Data.DataColumn("tCRType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntCRType)
            Me.columnFK_AddInfoID = New Global.System.Data.DataColumn("FK_AddInfoID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_AddInfoID)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columntTariffCode.AllowDBNull = false
            Me.columntCRType.AllowDBNull = false
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblClinRuleRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblClinRuleRow)
        End Function
    End Class

    Partial Public Class lstDistinctTariffDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstDistinctTariffRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "lstDistinctTariff"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class

    Public Class lstTariffValidationDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstTariffValidationRow)

        Private columntTariffCode As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "lstTariffValidation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend Sub InitVars()
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
        End Sub

        Private Sub InitClass()
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstTariffValidationRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstTariffValidationRow)
        End Function
    End Class

    Public Class tblClinRuleAddInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblClinRuleAddInfoRow)

        Private columnid As Global.System.Data.DataColumn

        Private columnfk_ClinRuleID As Global.System.Data.DataColumn

        Private columnfk_TariffID As Global.System.Data.DataColumn

        Private columnnQty As Global.System.Data.DataColumn

        Private columntStatus As Global.System.Data.DataColumn

        Private columntType As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblClinRuleAddInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnfk_ClinRuleID = MyBase.Columns("fk_ClinRuleID")
            Me.columnfk_TariffID = MyBase.Columns("fk_TariffID")
            Me.columnnQty = MyBase.Columns("nQty")
            Me.columntStatus = MyBase.Columns("tStatus")
            Me.columntType = MyBase.Columns("tType")
        End Sub

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnfk_ClinRuleID = New Global.System.Data.DataColumn("fk_ClinRuleID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfk_ClinRuleID)
            Me.columnfk_TariffID = New Global.System.Data.DataColumn("fk_TariffID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfk_TariffID)
            Me.columnnQty = New Global.System.Data.DataColumn("nQty", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnQty)
            Me.columntStatus = New Global.System.Data.DataColumn("tStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntStatus)
            Me.columntType = New Global.System.Data.DataColumn("tType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnfk_ClinRuleID.AllowDBNull = false
            Me.columnfk_TariffID.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblClinRuleAddInfoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblClinRuleAddInfoRow)
        End Function
    End Class

    Public Class tblValueList1DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblValueList1Row)

        Private columnid As Global.System.Data.DataColumn

        Private columntDescriptor As Global.System.Data.DataColumn

        Private columntDes1 As Global.System.Data.DataColumn

        Private columntDes2 As Global.System.Data.DataColumn

        Private columntValue As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblValueList1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columntDescriptor = MyBase.Columns("tDescriptor")
            Me.columntDes1 = MyBase.Columns("tDes1")
            Me.columntDes2 = MyBase.Columns("tDes2")
            Me.columntValue = MyBase.Columns("tValue")
        End Sub

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columntDescriptor = New Global.System.Data.DataColumn("tDescriptor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDescriptor)
            Me.columntDes1 = New Global.System.Data.DataColumn("tDes1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDes1)
            Me.columntDes2 = New Global.System.Data.DataColumn("tDes2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDes2)
            Me.columntValue = New Global.System.Data.DataColumn("tValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntValue)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columntDescriptor.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblValueList1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblValueList1Row)
        End Function
    End Class

    Public Class GetDepDOBDataTable
        Inherits Global.System.Data.TypedTableBase(Of GetDepDOBRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "GetDepDOB"
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetDepDOBRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetDepDOBRow)
        End Function
    End Class

    Public Class lstDistinctGenClaimSchemeDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstDistinctGenClaimSchemeRow)

        Private columnFK_SchemeID As Global.System.Data.DataColumn

        Private columntSchemeName As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "lstDistinctGenClaimScheme"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnFK_SchemeID = MyBase.Columns("FK_SchemeID")
            Me.columntSchemeName = MyBase.Columns("tSchemeName")
        End Sub

        Private Sub InitClass()
            Me.columnFK_SchemeID = New Global.System.Data.DataColumn("FK_SchemeID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_SchemeID)
            Me.columntSchemeName = New Global.System.Data.DataColumn("tSchemeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeName)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstDistinctGenClaimSchemeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstDistinctGenClaimSchemeRow)
        End Function
    End Class

    Partial Public Class lstDistinctTariffNoSchemeDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstDistinctTariffNoSchemeRow)

        Private columntTariffCode As Global.System.Data.DataColumn

        Private columnDes As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "lstDistinctTariffNoScheme"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columnDes = MyBase.Columns("Des")
        End Sub

        Private Sub InitClass()
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
            Me.columnDes = New Global.System.Data.DataColumn("Des", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDes)
        End Sub
    End Class

    Public Class tblValueListRow
        Inherits Global.System.Data.DataRow

        Private tabletblValueList As tblValueListDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblValueList = CType(Me.Table,tblValueListDataTable)
        End Sub

        Public Property id() As Long
            Get
                Return CType(Me(Me.tabletblValueList.idColumn),Long)
            End Get
            Set
                Me(Me.tabletblValueList.idColumn) = value
            End Set
        End Property
    End Class

    Public Class lstTariffValidationRow
        Inherits Global.System.Data.DataRow

        Private tablelstTariffValidation As lstTariffValidationDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstTariffValidation = CType(Me.Table,lstTariffValidationDataTable)
        End Sub
    End Class

    Public Class tblClinRuleAddInfoRow
        Inherits Global.System.Data.DataRow

        Private tabletblClinRuleAddInfo As tblClinRuleAddInfoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClinRuleAddInfo = CType(Me.Table,tblClinRuleAddInfoDataTable)
        End Sub
    End Class

    Public Class tblValueList1Row
        Inherits Global.System.Data.DataRow

        Private tabletblValueList1 As tblValueList1DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblValueList1 = CType(Me.Table,tblValueList1DataTable)
        End Sub
    End Class

    Public Class GetDepDOBRow
        Inherits Global.System.Data.DataRow

        Private tableGetDepDOB As GetDepDOBDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetDepDOB = CType(Me.Table,GetDepDOBDataTable)
        End Sub
    End Class

    Public Class lstDistinctGenClaimSchemeRow
        Inherits Global.System.Data.DataRow

        Private tablelstDistinctGenClaimScheme As lstDistinctGenClaimSchemeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstDistinctGenClaimScheme = CType(Me.Table,lstDistinctGenClaimSchemeDataTable)
        End Sub
    End Class

    Public Class lstDistinctTariffNoSchemeRow
        Inherits Global.System.Data.DataRow

        Private tablelstDistinctTariffNoScheme As lstDistinctTariffNoSchemeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstDistinctTariffNoScheme = CType(Me.Table,lstDistinctTariffNoSchemeDataTable)
        End Sub
    End Class

    Public Class tblClinRuleRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblClinRuleRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblClinRuleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblClinRuleRow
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

    Public Class lstDistinctTariffNoSchemeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As lstDistinctTariffNoSchemeRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As lstDistinctTariffNoSchemeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As lstDistinctTariffNoSchemeRow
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

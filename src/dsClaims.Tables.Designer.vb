Partial Public Class dsClaims
    Inherits Global.System.Data.DataSet

    Partial Public Class tblBatchSummaryDataTable

        Public ReadOnly Property nBatchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnBatchNo
            End Get
        End Property

        Public ReadOnly Property dProcessedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndProcessed
            End Get
        End Property

        Public ReadOnly Property tStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntStatus
            End Get
        End Property

        Public ReadOnly Property tLogUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntLogUser
            End Get
        End Property

        Public ReadOnly Property tLogDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntLogDate
            End Get
        End Property

        Public ReadOnly Property tBatchTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntBatchType
            End Get
        End Property

        Public ReadOnly Property tBatchUseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntBatchUse
            End Get
        End Property

        Public ReadOnly Property nBatchYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnBatchYear
            End Get
        End Property

        Public ReadOnly Property tBatchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntBatchNo
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columntStartClaim = MyBase.Columns("tStartClaim")
            Me.columntEndClaim = MyBase.Columns("tEndClaim")
            Me.columndBatchRegistered = MyBase.Columns("dBatchRegistered")
            Me.columndBatchReceive = MyBase.Columns("dBatchReceive")
            Me.columnnBatchNo = MyBase.Columns("nBatchNo")
            Me.columndProcessed = MyBase.Columns("dProcessed")
            Me.columntStatus = MyBase.Columns("tStatus")
            Me.columntLogUser = MyBase.Columns("tLogUser")
            Me.columntLogDate = MyBase.Columns("tLogDate")
            Me.columntBatchType = MyBase.Columns("tBatchType")
            Me.columntBatchUse = MyBase.Columns("tBatchUse")
            Me.columnnBatchYear = MyBase.Columns("nBatchYear")
            Me.columntBatchNo = MyBase.Columns("tBatchNo")
        End Sub

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columntStartClaim = New Global.System.Data.DataColumn("tStartClaim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntStartClaim)
            Me.columntEndClaim = New Global.System.Data.DataColumn("tEndClaim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntEndClaim)
            Me.columndBatchRegistered = New Global.System.Data.DataColumn("dBatchRegistered", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndBatchRegistered)
            Me.columndBatchReceive = New Global.System.Data.DataColumn("dBatchReceive", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndBatchReceive)
            Me.columnnBatchNo = New Global.System.Data.DataColumn("nBatchNo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnBatchNo)
            Me.columndProcessed = New Global.System.Data.DataColumn("dProcessed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndProcessed)
            Me.columntStatus = New Global.System.Data.DataColumn("tStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntStatus)
            Me.columntLogUser = New Global.System.Data.DataColumn("tLogUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLogUser)
            Me.columntLogDate = New Global.System.Data.DataColumn("tLogDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLogDate)
            Me.columntBatchType = New Global.System.Data.DataColumn("tBatchType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBatchType)
            Me.columntBatchUse = New Global.System.Data.DataColumn("tBatchUse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBatchUse)
            Me.columnnBatchYear = New Global.System.Data.DataColumn("nBatchYear", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnBatchYear)
            Me.columntBatchNo = New Global.System.Data.DataColumn("tBatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBatchNo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnnBatchNo.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblBatchSummaryRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblBatchSummaryRow)
        End Function

    End Class

    Partial Public Class tblClaimHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblClaimHeaderRow)

        Private columnid As Global.System.Data.DataColumn
        Private columntBatchNo As Global.System.Data.DataColumn
        Private columntMemberNo As Global.System.Data.DataColumn
        Private columntPracticeNo As Global.System.Data.DataColumn
        Private columntRefPracNo As Global.System.Data.DataColumn
        Private columndServIn As Global.System.Data.DataColumn
        Private columndServOut As Global.System.Data.DataColumn
        Private columntRefNo As Global.System.Data.DataColumn
        Private columnnTotAmt As Global.System.Data.DataColumn
        Private columnnLineAmtTot As Global.System.Data.DataColumn
        Private columntInBalance As Global.System.Data.DataColumn
        Private columntLastUser As Global.System.Data.DataColumn
        Private columndLastUpdate As Global.System.Data.DataColumn
        Private columntPayInd As Global.System.Data.DataColumn
        Private columntTariffStructure As Global.System.Data.DataColumn
        Private columntPriceStructure As Global.System.Data.DataColumn
        Private columntProvPlan As Global.System.Data.DataColumn
        Private columntOption As Global.System.Data.DataColumn
        Private columntStatus As Global.System.Data.DataColumn
        Private column_tClaimRef_ As Global.System.Data.DataColumn
        Private columnImportBatchDescriptor As Global.System.Data.DataColumn
        Private columnFK_SchemeID As Global.System.Data.DataColumn
        Private columntClaimNo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblClaimHeader"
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

        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        Public ReadOnly Property tBatchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntBatchNo
            End Get
        End Property

        Public ReadOnly Property tMemberNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntMemberNo
            End Get
        End Property

        Public ReadOnly Property tPracticeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPracticeNo
            End Get
        End Property

        Public ReadOnly Property tRefPracNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntRefPracNo
            End Get
        End Property

        Public ReadOnly Property dServInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndServIn
            End Get
        End Property

        Public ReadOnly Property dServOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndServOut
            End Get
        End Property

        Public ReadOnly Property tRefNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntRefNo
            End Get
        End Property

        Public ReadOnly Property nTotAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTotAmt
            End Get
        End Property

        Public ReadOnly Property nLineAmtTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnLineAmtTot
            End Get
        End Property

        Public ReadOnly Property tInBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntInBalance
            End Get
        End Property

        Public ReadOnly Property tLastUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntLastUser
            End Get
        End Property

        Public ReadOnly Property dLastUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndLastUpdate
            End Get
        End Property

        Public ReadOnly Property tPayIndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPayInd
            End Get
        End Property

        Public ReadOnly Property tTariffStructureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTariffStructure
            End Get
        End Property

        Public ReadOnly Property tPriceStructureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPriceStructure
            End Get
        End Property

        Public ReadOnly Property tProvPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntProvPlan
            End Get
        End Property

        Public ReadOnly Property tOptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntOption
            End Get
        End Property

        Public ReadOnly Property tStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntStatus
            End Get
        End Property

        Public ReadOnly Property _tClaimRef_Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_tClaimRef_
            End Get
        End Property

        Public ReadOnly Property ImportBatchDescriptorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportBatchDescriptor
            End Get
        End Property

        Public ReadOnly Property FK_SchemeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_SchemeID
            End Get
        End Property

        Public ReadOnly Property tClaimNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntClaimNo
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columntBatchNo = MyBase.Columns("tBatchNo")
            Me.columntMemberNo = MyBase.Columns("tMemberNo")
            Me.columntPracticeNo = MyBase.Columns("tPracticeNo")
            Me.columntRefPracNo = MyBase.Columns("tRefPracNo")
            Me.columndServIn = MyBase.Columns("dServIn")
            Me.columndServOut = MyBase.Columns("dServOut")
            Me.columntRefNo = MyBase.Columns("tRefNo")
            Me.columnnTotAmt = MyBase.Columns("nTotAmt")
            Me.columnnLineAmtTot = MyBase.Columns("nLineAmtTot")
            Me.columntInBalance = MyBase.Columns("tInBalance")
            Me.columntLastUser = MyBase.Columns("tLastUser")
            Me.columndLastUpdate = MyBase.Columns("dLastUpdate")
            Me.columntPayInd = MyBase.Columns("tPayInd")
            Me.columntTariffStructure = MyBase.Columns("tTariffStructure")
            Me.columntPriceStructure = MyBase.Columns("tPriceStructure")
            Me.columntProvPlan = MyBase.Columns("tProvPlan")
            Me.columntOption = MyBase.Columns("tOption")
            Me.columntStatus = MyBase.Columns("tStatus")
            Me.column_tClaimRef_ = MyBase.Columns("tClaimRef#")
            Me.columnImportBatchDescriptor = MyBase.Columns("ImportBatchDescriptor")
            Me.columnFK_SchemeID = MyBase.Columns("FK_SchemeID")
            Me.columntClaimNo = MyBase.Columns("tClaimNo")
        End Sub

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columntBatchNo = New Global.System.Data.DataColumn("tBatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBatchNo)
            Me.columntMemberNo = New Global.System.Data.DataColumn("tMemberNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMemberNo)
            Me.columntPracticeNo = New Global.System.Data.DataColumn("tPracticeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPracticeNo)
            Me.columntRefPracNo = New Global.System.Data.DataColumn("tRefPracNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntRefPracNo)
            Me.columndServIn = New Global.System.Data.DataColumn("dServIn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndServIn)
            Me.columndServOut = New Global.System.Data.DataColumn("dServOut", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndServOut)
            Me.columntRefNo = New Global.System.Data.DataColumn("tRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntRefNo)
            Me.columnnTotAmt = New Global.System.Data.DataColumn("nTotAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTotAmt)
            Me.columnnLineAmtTot = New Global.System.Data.DataColumn("nLineAmtTot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineAmtTot)
            Me.columntInBalance = New Global.System.Data.DataColumn("tInBalance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntInBalance)
            Me.columntLastUser = New Global.System.Data.DataColumn("tLastUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLastUser)
            Me.columndLastUpdate = New Global.System.Data.DataColumn("dLastUpdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndLastUpdate)
            Me.columntPayInd = New Global.System.Data.DataColumn("tPayInd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPayInd)
            Me.columntTariffStructure = New Global.System.Data.DataColumn("tTariffStructure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffStructure)
            Me.columntPriceStructure = New Global.System.Data.DataColumn("tPriceStructure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPriceStructure)
            Me.columntProvPlan = New Global.System.Data.DataColumn("tProvPlan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntProvPlan)
            Me.columntOption = New Global.System.Data.DataColumn("tOption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntOption)
            Me.columntStatus = New Global.System.Data.DataColumn("tStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntStatus)
            Me.column_tClaimRef_ = New Global.System.Data.DataColumn("tClaimRef#", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_tClaimRef_)
            Me.columnImportBatchDescriptor = New Global.System.Data.DataColumn("ImportBatchDescriptor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportBatchDescriptor)
            Me.columnFK_SchemeID = New Global.System.Data.DataColumn("FK_SchemeID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_SchemeID)
            Me.columntClaimNo = New Global.System.Data.DataColumn("tClaimNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntClaimNo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblClaimHeaderRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblClaimHeaderRow)
        End Function

    End Class

    Partial Public Class tblClaimDetailDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "tblClaimDetail"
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

        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        Public ReadOnly Property FK_HeaderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_HeaderID
            End Get
        End Property

    End Class

    Partial Public Class tblClaimAddDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblClaimAddRow)

        Private columnid As Global.System.Data.DataColumn
        Private columnFK_ClaimDetailID As Global.System.Data.DataColumn
        Private columnnTariffAmt As Global.System.Data.DataColumn
        Private columnnMemberAmt As Global.System.Data.DataColumn
        Private columnnBenefitAmt As Global.System.Data.DataColumn
        Private columnnRule As Global.System.Data.DataColumn
        Private columnnDrule As Global.System.Data.DataColumn
        Private columnnHrule As Global.System.Data.DataColumn
        Private columndProcessed As Global.System.Data.DataColumn
        Private columndPaid As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblClaimAdd"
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

        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        Public ReadOnly Property FK_ClaimDetailIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_ClaimDetailID
            End Get
        End Property

        Public ReadOnly Property nTariffAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTariffAmt
            End Get
        End Property

        Public ReadOnly Property nMemberAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnMemberAmt
            End Get
        End Property

        Public ReadOnly Property nBenefitAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnBenefitAmt
            End Get
        End Property

        Public ReadOnly Property nRuleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnRule
            End Get
        End Property

        Public ReadOnly Property nDruleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDrule
            End Get
        End Property

        Public ReadOnly Property nHruleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnHrule
            End Get
        End Property

        Public ReadOnly Property dProcessedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndProcessed
            End Get
        End Property

        Public ReadOnly Property dPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndPaid
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnFK_ClaimDetailID = MyBase.Columns("FK_ClaimDetailID")
            Me.columnnTariffAmt = MyBase.Columns("nTariffAmt")
            Me.columnnMemberAmt = MyBase.Columns("nMemberAmt")
            Me.columnnBenefitAmt = MyBase.Columns("nBenefitAmt")
            Me.columnnRule = MyBase.Columns("nRule")
            Me.columnnDrule = MyBase.Columns("nDrule")
            Me.columnnHrule = MyBase.Columns("nHrule")
            Me.columndProcessed = MyBase.Columns("dProcessed")
            Me.columndPaid = MyBase.Columns("dPaid")
        End Sub

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnFK_ClaimDetailID = New Global.System.Data.DataColumn("FK_ClaimDetailID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_ClaimDetailID)
            Me.columnnTariffAmt = New Global.System.Data.DataColumn("nTariffAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTariffAmt)
            Me.columnnMemberAmt = New Global.System.Data.DataColumn("nMemberAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnMemberAmt)
            Me.columnnBenefitAmt = New Global.System.Data.DataColumn("nBenefitAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnBenefitAmt)
            Me.columnnRule = New Global.System.Data.DataColumn("nRule", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnRule)
            Me.columnnDrule = New Global.System.Data.DataColumn("nDrule", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDrule)
            Me.columnnHrule = New Global.System.Data.DataColumn("nHrule", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnHrule)
            Me.columndProcessed = New Global.System.Data.DataColumn("dProcessed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndProcessed)
            Me.columndPaid = New Global.System.Data.DataColumn("dPaid", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndPaid)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblClaimAddRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblClaimAddRow)
        End Function

    End Class

    Partial Public Class listTariffDataTable
        Inherits Global.System.Data.TypedTableBase(Of listTariffRow)

        Private columnid As Global.System.Data.DataColumn
        Private columntTariffCode As Global.System.Data.DataColumn
        Private columntTariffDesc As Global.System.Data.DataColumn
        Private columnnTariffUnit As Global.System.Data.DataColumn
        Private columndActiveDate As Global.System.Data.DataColumn
        Private columndInActiveDate As Global.System.Data.DataColumn
        Private columntTariffFeeStructure As Global.System.Data.DataColumn
        Private columntTafiffPriceStructure As Global.System.Data.DataColumn
        Private columnFK_id_Dicipline As Global.System.Data.DataColumn
        Private columnnTariffNHRPLAmt As Global.System.Data.DataColumn
        Private columnnSADAAmt As Global.System.Data.DataColumn
        Private columnnCOIIDamt As Global.System.Data.DataColumn
        Private columnnNVAamt As Global.System.Data.DataColumn
        Private columnfUnits As Global.System.Data.DataColumn
        Private columnfMOD As Global.System.Data.DataColumn
        Private columnfHOSP As Global.System.Data.DataColumn
        Private columnfTooth As Global.System.Data.DataColumn
        Private columnfGender As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "listTariff"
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

        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        Public ReadOnly Property tTariffCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTariffCode
            End Get
        End Property

        Public ReadOnly Property tTariffDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTariffDesc
            End Get
        End Property

        Public ReadOnly Property nTariffUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTariffUnit
            End Get
        End Property

        Public ReadOnly Property dActiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndActiveDate
            End Get
        End Property

        Public ReadOnly Property dInActiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndInActiveDate
            End Get
        End Property

        Public ReadOnly Property tTariffFeeStructureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTariffFeeStructure
            End Get
        End Property

        Public ReadOnly Property tTafiffPriceStructureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTafiffPriceStructure
            End Get
        End Property

        Public ReadOnly Property FK_id_DiciplineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_id_Dicipline
            End Get
        End Property

        Public ReadOnly Property nTariffNHRPLAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTariffNHRPLAmt
            End Get
        End Property

        Public ReadOnly Property nSADAAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnSADAAmt
            End Get
        End Property

        Public ReadOnly Property nCOIIDamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnCOIIDamt
            End Get
        End Property

        Public ReadOnly Property nNVAamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNVAamt
            End Get
        End Property

        Public ReadOnly Property fUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfUnits
            End Get
        End Property

        Public ReadOnly Property fMODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfMOD
            End Get
        End Property

        Public ReadOnly Property fHOSPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfHOSP
            End Get
        End Property

        Public ReadOnly Property fToothColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfTooth
            End Get
        End Property

        Public ReadOnly Property fGenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfGender
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columntTariffDesc = MyBase.Columns("tTariffDesc")
            Me.columnnTariffUnit = MyBase.Columns("nTariffUnit")
            Me.columndActiveDate = MyBase.Columns("dActiveDate")
            Me.columndInActiveDate = MyBase.Columns("dInActiveDate")
            Me.columntTariffFeeStructure = MyBase.Columns("tTariffFeeStructure")
            Me.columntTafiffPriceStructure = MyBase.Columns("tTafiffPriceStructure")
            Me.columnFK_id_Dicipline = MyBase.Columns("FK_id_Dicipline")
            Me.columnnTariffNHRPLAmt = MyBase.Columns("nTariffNHRPLAmt")
            Me.columnnSADAAmt = MyBase.Columns("nSADAAmt")
            Me.columnnCOIIDamt = MyBase.Columns("nCOIIDamt")
            Me.columnnNVAamt = MyBase.Columns("nNVAamt")
            Me.columnfUnits = MyBase.Columns("fUnits")
            Me.columnfMOD = MyBase.Columns("fMOD")
            Me.columnfHOSP = MyBase.Columns("fHOSP")
            Me.columnfTooth = MyBase.Columns("fTooth")
            Me.columnfGender = MyBase.Columns("fGender")
        End Sub

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
            Me.columntTariffDesc = New Global.System.Data.DataColumn("tTariffDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffDesc)
            Me.columnnTariffUnit = New Global.System.Data.DataColumn("nTariffUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTariffUnit)
            Me.columndActiveDate = New Global.System.Data.DataColumn("dActiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndActiveDate)
            Me.columndInActiveDate = New Global.System.Data.DataColumn("dInActiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndInActiveDate)
            Me.columntTariffFeeStructure = New Global.System.Data.DataColumn("tTariffFeeStructure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffFeeStructure)
            Me.columntTafiffPriceStructure = New Global.System.Data.DataColumn("tTafiffPriceStructure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTafiffPriceStructure)
            Me.columnFK_id_Dicipline = New Global.System.Data.DataColumn("FK_id_Dicipline", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_id_Dicipline)
            Me.columnnTariffNHRPLAmt = New Global.System.Data.DataColumn("nTariffNHRPLAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTariffNHRPLAmt)
            Me.columnnSADAAmt = New Global.System.Data.DataColumn("nSADAAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSADAAmt)
            Me.columnnCOIIDamt = New Global.System.Data.DataColumn("nCOIIDamt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCOIIDamt)
            Me.columnnNVAamt = New Global.System.Data.DataColumn("nNVAamt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNVAamt)
            Me.columnfUnits = New Global.System.Data.DataColumn("fUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfUnits)
            Me.columnfMOD = New Global.System.Data.DataColumn("fMOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfMOD)
            Me.columnfHOSP = New Global.System.Data.DataColumn("fHOSP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfHOSP)
            Me.columnfTooth = New Global.System.Data.DataColumn("fTooth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfTooth)
            Me.columnfGender = New Global.System.Data.DataColumn("fGender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfGender)
            Me.columnid.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New listTariffRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(listTariffRow)
        End Function

    End Class

    Partial Public Class lstDistinctTariffDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstDistinctTariffRow)

        Private columntTariffCode As Global.System.Data.DataColumn
        Private columnDes As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "lstDistinctTariff"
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

        Public ReadOnly Property tTariffCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTariffCode
            End Get
        End Property

        Public ReadOnly Property DesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDes
            End Get
        End Property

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

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstDistinctTariffRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstDistinctTariffRow)
        End Function

    End Class

    Partial Public Class lstLookupHCPDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstLookupHCPRow)

        Private columntSurname As Global.System.Data.DataColumn
        Private columntInitials As Global.System.Data.DataColumn
        Private columntTitle As Global.System.Data.DataColumn
        Private columnid As Global.System.Data.DataColumn
        Private columnnGrpPracNo As Global.System.Data.DataColumn
        Private columnnPracNo As Global.System.Data.DataColumn
        Private columnnPartnerNo As Global.System.Data.DataColumn
        Private columnnSAMDONo As Global.System.Data.DataColumn
        Private columnfk_Values_Dicipline As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "lstLookupHCP"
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

        Public ReadOnly Property tSurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSurname
            End Get
        End Property

        Public ReadOnly Property tInitialsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntInitials
            End Get
        End Property

        Public ReadOnly Property tTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTitle
            End Get
        End Property

        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        Public ReadOnly Property nGrpPracNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnGrpPracNo
            End Get
        End Property

        Public ReadOnly Property nPracNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPracNo
            End Get
        End Property

        Public ReadOnly Property nPartnerNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPartnerNo
            End Get
        End Property

        Public ReadOnly Property nSAMDONoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnSAMDONo
            End Get
        End Property

        Public ReadOnly Property fk_Values_DiciplineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfk_Values_Dicipline
            End Get
        End Property

        Friend Sub InitVars()
            Me.columntSurname = MyBase.Columns("tSurname")
            Me.columntInitials = MyBase.Columns("tInitials")
            Me.columntTitle = MyBase.Columns("tTitle")
            Me.columnid = MyBase.Columns("id")
            Me.columnnGrpPracNo = MyBase.Columns("nGrpPracNo")
            Me.columnnPracNo = MyBase.Columns("nPracNo")
            Me.columnnPartnerNo = MyBase.Columns("nPartnerNo")
            Me.columnnSAMDONo = MyBase.Columns("nSAMDONo")
            Me.columnfk_Values_Dicipline = MyBase.Columns("fk_Values_Dicipline")
        End Sub

        Private Sub InitClass()
            Me.columntSurname = New Global.System.Data.DataColumn("tSurname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSurname)
            Me.columntInitials = New Global.System.Data.DataColumn("tInitials", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntInitials)
            Me.columntTitle = New Global.System.Data.DataColumn("tTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTitle)
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnnGrpPracNo = New Global.System.Data.DataColumn("nGrpPracNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnGrpPracNo)
            Me.columnnPracNo = New Global.System.Data.DataColumn("nPracNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPracNo)
            Me.columnnPartnerNo = New Global.System.Data.DataColumn("nPartnerNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPartnerNo)
            Me.columnnSAMDONo = New Global.System.Data.DataColumn("nSAMDONo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSAMDONo)
            Me.columnfk_Values_Dicipline = New Global.System.Data.DataColumn("fk_Values_Dicipline", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfk_Values_Dicipline)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnnPracNo.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstLookupHCPRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstLookupHCPRow)
        End Function

    End Class

    Partial Public Class tmpClinRuleErrorDataTable
        Inherits Global.System.Data.TypedTableBase(Of tmpClinRuleErrorRow)

        Private columnFK_MemberID As Global.System.Data.DataColumn
        Private columnFK_DepID As Global.System.Data.DataColumn
        Private columntTarifCode As Global.System.Data.DataColumn
        Private columndServIn_ThisRec As Global.System.Data.DataColumn
        Private columndServIn_PrevRec As Global.System.Data.DataColumn
        Private columntToothNo_ThisRec As Global.System.Data.DataColumn
        Private columntToothNo_PrevRec As Global.System.Data.DataColumn
        Private columnid_ThisRec As Global.System.Data.DataColumn
        Private columnid_PrevRec As Global.System.Data.DataColumn
        Private columntParm1 As Global.System.Data.DataColumn
        Private columntParm2 As Global.System.Data.DataColumn
        Private columntParm3 As Global.System.Data.DataColumn
        Private columntParm8 As Global.System.Data.DataColumn
        Private columntErrorCode As Global.System.Data.DataColumn
        Private columnid As Global.System.Data.DataColumn
        Private columnintCounter As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tmpClinRuleError"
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

        Public ReadOnly Property FK_MemberIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_MemberID
            End Get
        End Property

        Public ReadOnly Property FK_DepIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_DepID
            End Get
        End Property

        Public ReadOnly Property tTarifCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTarifCode
            End Get
        End Property

        Public ReadOnly Property dServIn_ThisRecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndServIn_ThisRec
            End Get
        End Property

        Public ReadOnly Property dServIn_PrevRecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndServIn_PrevRec
            End Get
        End Property

        Public ReadOnly Property tToothNo_ThisRecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntToothNo_ThisRec
            End Get
        End Property

        Public ReadOnly Property tToothNo_PrevRecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntToothNo_PrevRec
            End Get
        End Property

        Public ReadOnly Property id_ThisRecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_ThisRec
            End Get
        End Property

        Public ReadOnly Property id_PrevRecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_PrevRec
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

        Public ReadOnly Property tParm8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntParm8
            End Get
        End Property

        Public ReadOnly Property tErrorCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntErrorCode
            End Get
        End Property

        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        Public ReadOnly Property intCounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintCounter
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnFK_MemberID = MyBase.Columns("FK_MemberID")
            Me.columnFK_DepID = MyBase.Columns("FK_DepID")
            Me.columntTarifCode = MyBase.Columns("tTarifCode")
            Me.columndServIn_ThisRec = MyBase.Columns("dServIn_ThisRec")
            Me.columndServIn_PrevRec = MyBase.Columns("dServIn_PrevRec")
            Me.columntToothNo_ThisRec = MyBase.Columns("tToothNo_ThisRec")
            Me.columntToothNo_PrevRec = MyBase.Columns("tToothNo_PrevRec")
            Me.columnid_ThisRec = MyBase.Columns("id_ThisRec")
            Me.columnid_PrevRec = MyBase.Columns("id_PrevRec")
            Me.columntParm1 = MyBase.Columns("tParm1")
            Me.columntParm2 = MyBase.Columns("tParm2")
            Me.columntParm3 = MyBase.Columns("tParm3")
            Me.columntParm8 = MyBase.Columns("tParm8")
            Me.columntErrorCode = MyBase.Columns("tErrorCode")
            Me.columnid = MyBase.Columns("id")
            Me.columnintCounter = MyBase.Columns("intCounter")
        End Sub

        Private Sub InitClass()
            Me.columnFK_MemberID = New Global.System.Data.DataColumn("FK_MemberID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_MemberID)
            Me.columnFK_DepID = New Global.System.Data.DataColumn("FK_DepID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_DepID)
            Me.columntTarifCode = New Global.System.Data.DataColumn("tTarifCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTarifCode)
            Me.columndServIn_ThisRec = New Global.System.Data.DataColumn("dServIn_ThisRec", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndServIn_ThisRec)
            Me.columndServIn_PrevRec = New Global.System.Data.DataColumn("dServIn_PrevRec", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndServIn_PrevRec)
            Me.columntToothNo_ThisRec = New Global.System.Data.DataColumn("tToothNo_ThisRec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntToothNo_ThisRec)
            Me.columntToothNo_PrevRec = New Global.System.Data.DataColumn("tToothNo_PrevRec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntToothNo_PrevRec)
            Me.columnid_ThisRec = New Global.System.Data.DataColumn("id_ThisRec", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_ThisRec)
            Me.columnid_PrevRec = New Global.System.Data.DataColumn("id_PrevRec", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_PrevRec)
            Me.columntParm1 = New Global.System.Data.DataColumn("tParm1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntParm1)
            Me.columntParm2 = New Global.System.Data.DataColumn("tParm2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntParm2)
            Me.columntParm3 = New Global.System.Data.DataColumn("tParm3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntParm3)
            Me.columntParm8 = New Global.System.Data.DataColumn("tParm8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntParm8)
            Me.columntErrorCode = New Global.System.Data.DataColumn("tErrorCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntErrorCode)
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnintCounter = New Global.System.Data.DataColumn("intCounter", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnintCounter)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tmpClinRuleErrorRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tmpClinRuleErrorRow)
        End Function

    End Class

    Partial Public Class tblClaimErrDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblClaimErrRow)

        Private columnid As Global.System.Data.DataColumn
        Private columnFK_ClaimHeaderID As Global.System.Data.DataColumn
        Private columnFK_CLaimDetailID As Global.System.Data.DataColumn
        Private columntErrNo As Global.System.Data.DataColumn
        Private columntErrCode As Global.System.Data.DataColumn
        Private columnnQty As Global.System.Data.DataColumn
        Private columntErrInfo As Global.System.Data.DataColumn
        Private columntMsgCode As Global.System.Data.DataColumn
        Private columndDateIn As Global.System.Data.DataColumn
        Private columntUserName As Global.System.Data.DataColumn
        Private columntHostName As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblClaimErr"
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

        Public ReadOnly Property FK_CLaimDetailIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_CLaimDetailID
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnFK_ClaimHeaderID = MyBase.Columns("FK_ClaimHeaderID")
            Me.columnFK_CLaimDetailID = MyBase.Columns("FK_CLaimDetailID")
            Me.columntErrNo = MyBase.Columns("tErrNo")
            Me.columntErrCode = MyBase.Columns("tErrCode")
            Me.columnnQty = MyBase.Columns("nQty")
            Me.columntErrInfo = MyBase.Columns("tErrInfo")
            Me.columntMsgCode = MyBase.Columns("tMsgCode")
            Me.columndDateIn = MyBase.Columns("dDateIn")
            Me.columntUserName = MyBase.Columns("tUserName")
            Me.columntHostName = MyBase.Columns("tHostName")
        End Sub

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnFK_ClaimHeaderID = New Global.System.Data.DataColumn("FK_ClaimHeaderID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_ClaimHeaderID)
            Me.columnFK_CLaimDetailID = New Global.System.Data.DataColumn("FK_CLaimDetailID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_CLaimDetailID)
            Me.columntErrNo = New Global.System.Data.DataColumn("tErrNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntErrNo)
            Me.columntErrCode = New Global.System.Data.DataColumn("tErrCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntErrCode)
            Me.columnnQty = New Global.System.Data.DataColumn("nQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnQty)
            Me.columntErrInfo = New Global.System.Data.DataColumn("tErrInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntErrInfo)
            Me.columntMsgCode = New Global.System.Data.DataColumn("tMsgCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMsgCode)
            Me.columndDateIn = New Global.System.Data.DataColumn("dDateIn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDateIn)
            Me.columntUserName = New Global.System.Data.DataColumn("tUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntUserName)
            Me.columntHostName = New Global.System.Data.DataColumn("tHostName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntHostName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblClaimErrRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblClaimErrRow)
        End Function

    End Class

    Partial Public Class lstErrorsDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstErrorsRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "lstErrors"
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
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstErrorsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstErrorsRow)
        End Function

    End Class

    Partial Public Class tblMemSchemeDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblMemSchemeRow)

        Private columnid As Global.System.Data.DataColumn
        Private columnFK_SchemeID As Global.System.Data.DataColumn
        Private columntMemNumber As Global.System.Data.DataColumn
        Private columntMM_Surname As Global.System.Data.DataColumn
        Private columntMM_Name As Global.System.Data.DataColumn
        Private columntMM_Title As Global.System.Data.DataColumn
        Private columntMM_Initials As Global.System.Data.DataColumn
        Private columntStatus As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblMemScheme"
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

        Public ReadOnly Property FK_SchemeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_SchemeID
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnFK_SchemeID = MyBase.Columns("FK_SchemeID")
            Me.columntMemNumber = MyBase.Columns("tMemNumber")
            Me.columntMM_Surname = MyBase.Columns("tMM_Surname")
            Me.columntMM_Name = MyBase.Columns("tMM_Name")
            Me.columntMM_Title = MyBase.Columns("tMM_Title")
            Me.columntMM_Initials = MyBase.Columns("tMM_Initials")
            Me.columntStatus = MyBase.Columns("tStatus")
        End Sub

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnFK_SchemeID = New Global.System.Data.DataColumn("FK_SchemeID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_SchemeID)
            Me.columntMemNumber = New Global.System.Data.DataColumn("tMemNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMemNumber)
            Me.columntMM_Surname = New Global.System.Data.DataColumn("tMM_Surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMM_Surname)
            Me.columntMM_Name = New Global.System.Data.DataColumn("tMM_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMM_Name)
            Me.columntMM_Title = New Global.System.Data.DataColumn("tMM_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMM_Title)
            Me.columntMM_Initials = New Global.System.Data.DataColumn("tMM_Initials", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMM_Initials)
            Me.columntStatus = New Global.System.Data.DataColumn("tStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntStatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblMemSchemeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblMemSchemeRow)
        End Function

    End Class

    Partial Public Class lstClaimHeaderDtlsDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstClaimHeaderDtlsRow)

        Private columnid As Global.System.Data.DataColumn
        Private columntPracticeNo As Global.System.Data.DataColumn
        Private columntMemberNo As Global.System.Data.DataColumn
        Private columntRefNo As Global.System.Data.DataColumn
        Private columnnTotAmt As Global.System.Data.DataColumn
        Private columntSchemeName As Global.System.Data.DataColumn
        Private columntOtionName As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "lstClaimHeaderDtls"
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
            Me.columntPracticeNo = MyBase.Columns("tPracticeNo")
            Me.columntMemberNo = MyBase.Columns("tMemberNo")
            Me.columntRefNo = MyBase.Columns("tRefNo")
            Me.columnnTotAmt = MyBase.Columns("nTotAmt")
            Me.columntSchemeName = MyBase.Columns("tSchemeName")
            Me.columntOtionName = MyBase.Columns("tOtionName")
        End Sub

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columntPracticeNo = New Global.System.Data.DataColumn("tPracticeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPracticeNo)
            Me.columntMemberNo = New Global.System.Data.DataColumn("tMemberNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMemberNo)
            Me.columntRefNo = New Global.System.Data.DataColumn("tRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntRefNo)
            Me.columnnTotAmt = New Global.System.Data.DataColumn("nTotAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTotAmt)
            Me.columntSchemeName = New Global.System.Data.DataColumn("tSchemeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeName)
            Me.columntOtionName = New Global.System.Data.DataColumn("tOtionName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntOtionName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstClaimHeaderDtlsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstClaimHeaderDtlsRow)
        End Function

    End Class

    Partial Public Class lstViewHCPDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstViewHCPRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "lstViewHCP"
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
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstViewHCPRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstViewHCPRow)
        End Function

    End Class

    Partial Public Class tblMHCPDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblMHCPRow)

        Private columnid As Global.System.Data.DataColumn
        Private columnnGrpPracNo As Global.System.Data.DataColumn
        Private columnnPracNo As Global.System.Data.DataColumn
        Private columnnPartnerNo As Global.System.Data.DataColumn
        Private columnnSAMDONo As Global.System.Data.DataColumn
        Private columnfk_Values_Dicipline As Global.System.Data.DataColumn
        Private columntTitle As Global.System.Data.DataColumn
        Private columntInitials As Global.System.Data.DataColumn
        Private columntPracticeName As Global.System.Data.DataColumn
        Private columntSurname As Global.System.Data.DataColumn
        Private columntLanguage As Global.System.Data.DataColumn
        Private columntID As Global.System.Data.DataColumn
        Private columntIDType As Global.System.Data.DataColumn
        Private columntCountry As Global.System.Data.DataColumn
        Private columntProvince As Global.System.Data.DataColumn
        Private columntPlanCode As Global.System.Data.DataColumn
        Private columntPayMethod As Global.System.Data.DataColumn
        Private columntBank As Global.System.Data.DataColumn
        Private columntBnkAccName As Global.System.Data.DataColumn
        Private columntBnkBranch As Global.System.Data.DataColumn
        Private columntBnkBranchCode As Global.System.Data.DataColumn
        Private columntBnkAccNo As Global.System.Data.DataColumn
        Private columntBnkAccType As Global.System.Data.DataColumn
        Private columndRegStartDate As Global.System.Data.DataColumn
        Private columndRegEndDate As Global.System.Data.DataColumn
        Private columndSusStartDate As Global.System.Data.DataColumn
        Private columnDSusEndDate As Global.System.Data.DataColumn
        Private columntStatus As Global.System.Data.DataColumn
        Private columntLUPUser As Global.System.Data.DataColumn
        Private columntLUPDate As Global.System.Data.DataColumn
        Private columnFK_AddressID As Global.System.Data.DataColumn
        Private columntVATNo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblMHCP"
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

        Public ReadOnly Property nGrpPracNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnGrpPracNo
            End Get
        End Property

        Public ReadOnly Property nPartnerNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPartnerNo
            End Get
        End Property

        Public ReadOnly Property nSAMDONoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnSAMDONo
            End Get
        End Property

        Public ReadOnly Property fk_Values_DiciplineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfk_Values_Dicipline
            End Get
        End Property

        Public ReadOnly Property tTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTitle
            End Get
        End Property

        Public ReadOnly Property tInitialsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntInitials
            End Get
        End Property

        Public ReadOnly Property tPracticeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPracticeName
            End Get
        End Property

        Public ReadOnly Property tSurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSurname
            End Get
        End Property

        Public ReadOnly Property tLanguageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntLanguage
            End Get
        End Property

        Public ReadOnly Property tIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntID
            End Get
        End Property

        Public ReadOnly Property tIDTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntIDType
            End Get
        End Property

        Public ReadOnly Property tCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntCountry
            End Get
        End Property

        Public ReadOnly Property tProvinceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntProvince
            End Get
        End Property

        Public ReadOnly Property tPlanCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPlanCode
            End Get
        End Property

        Public ReadOnly Property tPayMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPayMethod
            End Get
        End Property

        Public ReadOnly Property tBankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntBank
            End Get
        End Property

        Public ReadOnly Property tBnkAccNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntBnkAccName
            End Get
        End Property

        Public ReadOnly Property tBnkBranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntBnkBranch
            End Get
        End Property

        Public ReadOnly Property tBnkBranchCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntBnkBranchCode
            End Get
        End Property

        Public ReadOnly Property tBnkAccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntBnkAccNo
            End Get
        End Property

        Public ReadOnly Property tBnkAccTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntBnkAccType
            End Get
        End Property

        Public ReadOnly Property dRegStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndRegStartDate
            End Get
        End Property

        Public ReadOnly Property dRegEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndRegEndDate
            End Get
        End Property

        Public ReadOnly Property dSusStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndSusStartDate
            End Get
        End Property

        Public ReadOnly Property DSusEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSusEndDate
            End Get
        End Property

        Public ReadOnly Property tStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntStatus
            End Get
        End Property

        Public ReadOnly Property tLUPUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntLUPUser
            End Get
        End Property

        Public ReadOnly Property tLUPDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntLUPDate
            End Get
        End Property

        Public ReadOnly Property FK_AddressIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_AddressID
            End Get
        End Property

        Public ReadOnly Property tVATNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntVATNo
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnnGrpPracNo = MyBase.Columns("nGrpPracNo")
            Me.columnnPracNo = MyBase.Columns("nPracNo")
            Me.columnnPartnerNo = MyBase.Columns("nPartnerNo")
            Me.columnnSAMDONo = MyBase.Columns("nSAMDONo")
            Me.columnfk_Values_Dicipline = MyBase.Columns("fk_Values_Dicipline")
            Me.columntTitle = MyBase.Columns("tTitle")
            Me.columntInitials = MyBase.Columns("tInitials")
            Me.columntPracticeName = MyBase.Columns("tPracticeName")
            Me.columntSurname = MyBase.Columns("tSurname")
            Me.columntLanguage = MyBase.Columns("tLanguage")
            Me.columntID = MyBase.Columns("tID")
            Me.columntIDType = MyBase.Columns("tIDType")
            Me.columntCountry = MyBase.Columns("tCountry")
            Me.columntProvince = MyBase.Columns("tProvince")
            Me.columntPlanCode = MyBase.Columns("tPlanCode")
            Me.columntPayMethod = MyBase.Columns("tPayMethod")
            Me.columntBank = MyBase.Columns("tBank")
            Me.columntBnkAccName = MyBase.Columns("tBnkAccName")
            Me.columntBnkBranch = MyBase.Columns("tBnkBranch")
            Me.columntBnkBranchCode = MyBase.Columns("tBnkBranchCode")
            Me.columntBnkAccNo = MyBase.Columns("tBnkAccNo")
            Me.columntBnkAccType = MyBase.Columns("tBnkAccType")
            Me.columndRegStartDate = MyBase.Columns("dRegStartDate")
            Me.columndRegEndDate = MyBase.Columns("dRegEndDate")
            Me.columndSusStartDate = MyBase.Columns("dSusStartDate")
            Me.columnDSusEndDate = MyBase.Columns("DSusEndDate")
            Me.columntStatus = MyBase.Columns("tStatus")
            Me.columntLUPUser = MyBase.Columns("tLUPUser")
            Me.columntLUPDate = MyBase.Columns("tLUPDate")
            Me.columnFK_AddressID = MyBase.Columns("FK_AddressID")
            Me.columntVATNo = MyBase.Columns("tVATNo")
        End Sub

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnnGrpPracNo = New Global.System.Data.DataColumn("nGrpPracNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnGrpPracNo)
            Me.columnnPracNo = New Global.System.Data.DataColumn("nPracNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPracNo)
            Me.columnnPartnerNo = New Global.System.Data.DataColumn("nPartnerNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPartnerNo)
            Me.columnnSAMDONo = New Global.System.Data.DataColumn("nSAMDONo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSAMDONo)
            Me.columnfk_Values_Dicipline = New Global.System.Data.DataColumn("fk_Values_Dicipline", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfk_Values_Dicipline)
            Me.columntTitle = New Global.System.Data.DataColumn("tTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTitle)
            Me.columntInitials = New Global.System.Data.DataColumn("tInitials", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntInitials)
            Me.columntPracticeName = New Global.System.Data.DataColumn("tPracticeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPracticeName)
            Me.columntSurname = New Global.System.Data.DataColumn("tSurname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSurname)
            Me.columntLanguage = New Global.System.Data.DataColumn("tLanguage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLanguage)
            Me.columntID = New Global.System.Data.DataColumn("tID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntID)
            Me.columntIDType = New Global.System.Data.DataColumn("tIDType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntIDType)
            Me.columntCountry = New Global.System.Data.DataColumn("tCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntCountry)
            Me.columntProvince = New Global.System.Data.DataColumn("tProvince", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntProvince)
            Me.columntPlanCode = New Global.System.Data.DataColumn("tPlanCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPlanCode)
            Me.columntPayMethod = New Global.System.Data.DataColumn("tPayMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPayMethod)
            Me.columntBank = New Global.System.Data.DataColumn("tBank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBank)
            Me.columntBnkAccName = New Global.System.Data.DataColumn("tBnkAccName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBnkAccName)
            Me.columntBnkBranch = New Global.System.Data.DataColumn("tBnkBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBnkBranch)
            Me.columntBnkBranchCode = New Global.System.Data.DataColumn("tBnkBranchCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBnkBranchCode)
            Me.columntBnkAccNo = New Global.System.Data.DataColumn("tBnkAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBnkAccNo)
            Me.columntBnkAccType = New Global.System.Data.DataColumn("tBnkAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBnkAccType)
            Me.columndRegStartDate = New Global.System.Data.DataColumn("dRegStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndRegStartDate)
            Me.columndRegEndDate = New Global.System.Data.DataColumn("dRegEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndRegEndDate)
            Me.columndSusStartDate = New Global.System.Data.DataColumn("dSusStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndSusStartDate)
            Me.columnDSusEndDate = New Global.System.Data.DataColumn("DSusEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSusEndDate)
            Me.columntStatus = New Global.System.Data.DataColumn("tStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntStatus)
            Me.columntLUPUser = New Global.System.Data.DataColumn("tLUPUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLUPUser)
            Me.columntLUPDate = New Global.System.Data.DataColumn("tLUPDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLUPDate)
            Me.columnFK_AddressID = New Global.System.Data.DataColumn("FK_AddressID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_AddressID)
            Me.columntVATNo = New Global.System.Data.DataColumn("tVATNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntVATNo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnnPracNo.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblMHCPRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblMHCPRow)
        End Function

    End Class

    Partial Public Class lstBatchNoWithLastClaimDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstBatchNoWithLastClaimRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "lstBatchNoWithLastClaim"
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
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstBatchNoWithLastClaimRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstBatchNoWithLastClaimRow)
        End Function

    End Class

    Partial Public Class tblSchemeTableDataTable

        Public Event tblSchemeTableRowChanging As tblSchemeTableRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "tblSchemeTable"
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

        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

    End Class

    Partial Public Class lstClaimHeaderDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstClaimHeaderDetailsRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "lstClaimHeaderDetails"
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
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstClaimHeaderDetailsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstClaimHeaderDetailsRow)
        End Function

    End Class

    Partial Public Class lstClaimHeaderperBatchDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstClaimHeaderperBatchRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "lstClaimHeaderperBatch"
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
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstClaimHeaderperBatchRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstClaimHeaderperBatchRow)
        End Function

    End Class

    Partial Public Class My_ClaimHeaderDtlsDataTable
        Inherits Global.System.Data.TypedTableBase(Of My_ClaimHeaderDtlsRow)

        Private columntBatchNo As Global.System.Data.DataColumn
        Private columntClaimNo As Global.System.Data.DataColumn
        Private columntMemberNo As Global.System.Data.DataColumn
        Private columntDepNo As Global.System.Data.DataColumn
        Private columnid As Global.System.Data.DataColumn
        Private columnFK_HeaderID As Global.System.Data.DataColumn
        Private columntDepName As Global.System.Data.DataColumn
        Private columndServIn As Global.System.Data.DataColumn
        Private columntTariffCode As Global.System.Data.DataColumn
        Private columnnUnits As Global.System.Data.DataColumn
        Private columntModifier As Global.System.Data.DataColumn
        Private columntLineAmt As Global.System.Data.DataColumn
        Private columnnLineAmt_Member As Global.System.Data.DataColumn
        Private columnnDepAge As Global.System.Data.DataColumn
        Private columnbErr As Global.System.Data.DataColumn
        Private columntToothNo As Global.System.Data.DataColumn
        Private columnblnReverseRequest As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "My_ClaimHeaderDtls"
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

        Public ReadOnly Property tBatchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntBatchNo
            End Get
        End Property

        Public ReadOnly Property tClaimNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntClaimNo
            End Get
        End Property

        Public ReadOnly Property tMemberNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntMemberNo
            End Get
        End Property

        Public ReadOnly Property tDepNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntDepNo
            End Get
        End Property

        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        Public ReadOnly Property FK_HeaderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_HeaderID
            End Get
        End Property

        Public ReadOnly Property tDepNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntDepName
            End Get
        End Property

        Public ReadOnly Property dServInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndServIn
            End Get
        End Property

        Public ReadOnly Property tTariffCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTariffCode
            End Get
        End Property

        Public ReadOnly Property nUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnUnits
            End Get
        End Property

        Public ReadOnly Property tModifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntModifier
            End Get
        End Property

        Public ReadOnly Property tLineAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntLineAmt
            End Get
        End Property

        Public ReadOnly Property nLineAmt_MemberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnLineAmt_Member
            End Get
        End Property

        Public ReadOnly Property nDepAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDepAge
            End Get
        End Property

        Public ReadOnly Property bErrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbErr
            End Get
        End Property

        Public ReadOnly Property tToothNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntToothNo
            End Get
        End Property

        Public ReadOnly Property blnReverseRequestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnblnReverseRequest
            End Get
        End Property

        Friend Sub InitVars()
            Me.columntBatchNo = MyBase.Columns("tBatchNo")
            Me.columntClaimNo = MyBase.Columns("tClaimNo")
            Me.columntMemberNo = MyBase.Columns("tMemberNo")
            Me.columntDepNo = MyBase.Columns("tDepNo")
            Me.columnid = MyBase.Columns("id")
            Me.columnFK_HeaderID = MyBase.Columns("FK_HeaderID")
            Me.columntDepName = MyBase.Columns("tDepName")
            Me.columndServIn = MyBase.Columns("dServIn")
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columnnUnits = MyBase.Columns("nUnits")
            Me.columntModifier = MyBase.Columns("tModifier")
            Me.columntLineAmt = MyBase.Columns("tLineAmt")
            Me.columnnLineAmt_Member = MyBase.Columns("nLineAmt_Member")
            Me.columnnDepAge = MyBase.Columns("nDepAge")
            Me.columnbErr = MyBase.Columns("bErr")
            Me.columntToothNo = MyBase.Columns("tToothNo")
            Me.columnblnReverseRequest = MyBase.Columns("blnReverseRequest")
        End Sub

        Private Sub InitClass()
            Me.columntBatchNo = New Global.System.Data.DataColumn("tBatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBatchNo)
            Me.columntClaimNo = New Global.System.Data.DataColumn("tClaimNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntClaimNo)
            Me.columntMemberNo = New Global.System.Data.DataColumn("tMemberNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMemberNo)
            Me.columntDepNo = New Global.System.Data.DataColumn("tDepNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDepNo)
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnFK_HeaderID = New Global.System.Data.DataColumn("FK_HeaderID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_HeaderID)
            Me.columntDepName = New Global.System.Data.DataColumn("tDepName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDepName)
            Me.columndServIn = New Global.System.Data.DataColumn("dServIn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndServIn)
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
            Me.columnnUnits = New Global.System.Data.DataColumn("nUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnUnits)
            Me.columntModifier = New Global.System.Data.DataColumn("tModifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntModifier)
            Me.columntLineAmt = New Global.System.Data.DataColumn("tLineAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLineAmt)
            Me.columnnLineAmt_Member = New Global.System.Data.DataColumn("nLineAmt_Member", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineAmt_Member)
            Me.columnnDepAge = New Global.System.Data.DataColumn("nDepAge", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDepAge)
            Me.columnbErr = New Global.System.Data.DataColumn("bErr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbErr)
            Me.columntToothNo = New Global.System.Data.DataColumn("tToothNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntToothNo)
            Me.columnblnReverseRequest = New Global.System.Data.DataColumn("blnReverseRequest", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblnReverseRequest)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New My_ClaimHeaderDtlsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(My_ClaimHeaderDtlsRow)
        End Function

    End Class

    Partial Public Class Warehouse_MemberDetailsDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Warehouse_MemberDetails"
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

        Public ReadOnly Property tBatchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntBatchNo
            End Get
        End Property

        Public ReadOnly Property tClaimNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntClaimNo
            End Get
        End Property

        Public ReadOnly Property tMemberNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntMemberNo
            End Get
        End Property

        Public ReadOnly Property tDepNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntDepNo
            End Get
        End Property

        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

    End Class

End Class

Partial Public Class dsMember
    Inherits Global.System.Data.DataSet

    Partial Public Class tblMemDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblMemDetailsRow)

        Private columnid As Global.System.Data.DataColumn
        Private columnFK_MemberID As Global.System.Data.DataColumn
        Private columnnDepId As Global.System.Data.DataColumn
        Private columntMemType As Global.System.Data.DataColumn
        Private columntSurname As Global.System.Data.DataColumn
        Private columntNames As Global.System.Data.DataColumn
        Private columntInitials As Global.System.Data.DataColumn
        Private columndDOB As Global.System.Data.DataColumn
        Private columndDOD As Global.System.Data.DataColumn
        Private columndSchemeJoin As Global.System.Data.DataColumn
        Private columndSchemeBen As Global.System.Data.DataColumn
        Private columndSchemeExit As Global.System.Data.DataColumn
        Private columntSchemeStatus As Global.System.Data.DataColumn
        Private columntMarStatus As Global.System.Data.DataColumn
        Private columntFlag1 As Global.System.Data.DataColumn
        Private columntFlag2 As Global.System.Data.DataColumn
        Private columntFlag3 As Global.System.Data.DataColumn
        Private columntIDNo As Global.System.Data.DataColumn
        Private columntLogDate As Global.System.Data.DataColumn
        Private columntLogUser As Global.System.Data.DataColumn
        Private columntCombo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblMemDetails"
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

        Public ReadOnly Property FK_MemberIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_MemberID
            End Get
        End Property

        Public ReadOnly Property nDepIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDepId
            End Get
        End Property

        Public ReadOnly Property tMemTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntMemType
            End Get
        End Property

        Public ReadOnly Property tSurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSurname
            End Get
        End Property

        Public ReadOnly Property tNamesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntNames
            End Get
        End Property

        Public ReadOnly Property tInitialsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntInitials
            End Get
        End Property

        Public ReadOnly Property dDOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndDOB
            End Get
        End Property

        Public ReadOnly Property dDODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndDOD
            End Get
        End Property

        Public ReadOnly Property dSchemeJoinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndSchemeJoin
            End Get
        End Property

        Public ReadOnly Property dSchemeBenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndSchemeBen
            End Get
        End Property

        Public ReadOnly Property dSchemeExitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndSchemeExit
            End Get
        End Property

        Public ReadOnly Property tSchemeStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSchemeStatus
            End Get
        End Property

        Public ReadOnly Property tMarStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntMarStatus
            End Get
        End Property

        Public ReadOnly Property tFlag1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntFlag1
            End Get
        End Property

        Public ReadOnly Property tFlag2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntFlag2
            End Get
        End Property

        Public ReadOnly Property tFlag3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntFlag3
            End Get
        End Property

        Public ReadOnly Property tIDNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntIDNo
            End Get
        End Property

        Public ReadOnly Property tLogDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntLogDate
            End Get
        End Property

        Public ReadOnly Property tLogUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntLogUser
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnFK_MemberID = MyBase.Columns("FK_MemberID")
            Me.columnnDepId = MyBase.Columns("nDepId")
            Me.columntMemType = MyBase.Columns("tMemType")
            Me.columntSurname = MyBase.Columns("tSurname")
            Me.columntNames = MyBase.Columns("tNames")
            Me.columntInitials = MyBase.Columns("tInitials")
            Me.columndDOB = MyBase.Columns("dDOB")
            Me.columndDOD = MyBase.Columns("dDOD")
            Me.columndSchemeJoin = MyBase.Columns("dSchemeJoin")
            Me.columndSchemeBen = MyBase.Columns("dSchemeBen")
            Me.columndSchemeExit = MyBase.Columns("dSchemeExit")
            Me.columntSchemeStatus = MyBase.Columns("tSchemeStatus")
            Me.columntMarStatus = MyBase.Columns("tMarStatus")
            Me.columntFlag1 = MyBase.Columns("tFlag1")
            Me.columntFlag2 = MyBase.Columns("tFlag2")
            Me.columntFlag3 = MyBase.Columns("tFlag3")
            Me.columntIDNo = MyBase.Columns("tIDNo")
            Me.columntLogDate = MyBase.Columns("tLogDate")
            Me.columntLogUser = MyBase.Columns("tLogUser")
            Me.columntCombo = MyBase.Columns("tCombo")
        End Sub

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnFK_MemberID = New Global.System.Data.DataColumn("FK_MemberID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_MemberID)
            Me.columnnDepId = New Global.System.Data.DataColumn("nDepId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDepId)
            Me.columntMemType = New Global.System.Data.DataColumn("tMemType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMemType)
            Me.columntSurname = New Global.System.Data.DataColumn("tSurname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSurname)
            Me.columntNames = New Global.System.Data.DataColumn("tNames", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntNames)
            Me.columntInitials = New Global.System.Data.DataColumn("tInitials", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntInitials)
            Me.columndDOB = New Global.System.Data.DataColumn("dDOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDOB)
            Me.columndDOD = New Global.System.Data.DataColumn("dDOD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDOD)
            Me.columndSchemeJoin = New Global.System.Data.DataColumn("dSchemeJoin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndSchemeJoin)
            Me.columndSchemeBen = New Global.System.Data.DataColumn("dSchemeBen", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndSchemeBen)
            Me.columndSchemeExit = New Global.System.Data.DataColumn("dSchemeExit", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndSchemeExit)
            Me.columntSchemeStatus = New Global.System.Data.DataColumn("tSchemeStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeStatus)
            Me.columntMarStatus = New Global.System.Data.DataColumn("tMarStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMarStatus)
            Me.columntFlag1 = New Global.System.Data.DataColumn("tFlag1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntFlag1)
            Me.columntFlag2 = New Global.System.Data.DataColumn("tFlag2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntFlag2)
            Me.columntFlag3 = New Global.System.Data.DataColumn("tFlag3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntFlag3)
            Me.columntIDNo = New Global.System.Data.DataColumn("tIDNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntIDNo)
            Me.columntLogDate = New Global.System.Data.DataColumn("tLogDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLogDate)
            Me.columntLogUser = New Global.System.Data.DataColumn("tLogUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLogUser)
            Me.columntCombo = New Global.System.Data.DataColumn("tCombo", GetType(String), "tSurname + ', ' + tNames", Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntCombo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnFK_MemberID.AllowDBNull = false
            Me.columnnDepId.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblMemDetailsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblMemDetailsRow)
        End Function

    End Class

    Partial Public Class tblSchemeTableDataTable

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columntSchemeCode = New Global.System.Data.DataColumn("tSchemeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeCode)
            Me.columntSchemeName = New Global.System.Data.DataColumn("tSchemeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeName)
            Me.columntOption = New Global.System.Data.DataColumn("tOption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntOption)
            Me.columntOtionName = New Global.System.Data.DataColumn("tOtionName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntOtionName)
            Me.columntStatus = New Global.System.Data.DataColumn("tStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntStatus)
            Me.columndDateFrom = New Global.System.Data.DataColumn("dDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDateFrom)
            Me.columndDateTo = New Global.System.Data.DataColumn("dDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDateTo)
            Me.columntMainMemberCode = New Global.System.Data.DataColumn("tMainMemberCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMainMemberCode)
            Me.columnFK_AddressID = New Global.System.Data.DataColumn("FK_AddressID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_AddressID)
            Me.columntUser = New Global.System.Data.DataColumn("tUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntUser)
            Me.columntLogDate = New Global.System.Data.DataColumn("tLogDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLogDate)
            Me.columntLogMachine = New Global.System.Data.DataColumn("tLogMachine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLogMachine)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columntSchemeCode.AllowDBNull = false
            Me.columntSchemeName.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSchemeTableRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSchemeTableRow)
        End Function

    End Class

    Partial Public Class tblMemOrthodonticsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblMemOrthodonticsRow)

        Private columnid As Global.System.Data.DataColumn
        Private columnFK_MemberID As Global.System.Data.DataColumn
        Private columnFK_DependantID As Global.System.Data.DataColumn
        Private columnFK_MHCPID As Global.System.Data.DataColumn
        Private columntAuth As Global.System.Data.DataColumn
        Private columnmAmount As Global.System.Data.DataColumn
        Private columnmDeposit As Global.System.Data.DataColumn
        Private columnmInstalment As Global.System.Data.DataColumn
        Private columnnNoOfInstalements As Global.System.Data.DataColumn
        Private columnmQuoteAmt As Global.System.Data.DataColumn
        Private columnmQuoteDep As Global.System.Data.DataColumn
        Private columntTariffCode As Global.System.Data.DataColumn
        Private columntLogUser As Global.System.Data.DataColumn
        Private columndLogDate As Global.System.Data.DataColumn
        Private columntSource As Global.System.Data.DataColumn
        Private columndQuoteDate As Global.System.Data.DataColumn
        Private columnmQuoteNoOfInstallments As Global.System.Data.DataColumn
        Private columnmQuoteInstalment As Global.System.Data.DataColumn
        Private columntPrevDeduct As Global.System.Data.DataColumn
        Private columndDateFrom As Global.System.Data.DataColumn
        Private columndDateTo As Global.System.Data.DataColumn
        Private columntStatus As Global.System.Data.DataColumn
        Private columntStatusDate As Global.System.Data.DataColumn
        Private columntBatchNo As Global.System.Data.DataColumn
        Private columnDependant As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblMemOrthodontics"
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

        Public ReadOnly Property FK_MemberIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_MemberID
            End Get
        End Property

        Public ReadOnly Property FK_DependantIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_DependantID
            End Get
        End Property

        Public ReadOnly Property FK_MHCPIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_MHCPID
            End Get
        End Property

        Public ReadOnly Property tAuthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntAuth
            End Get
        End Property

        Public ReadOnly Property mAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmAmount
            End Get
        End Property

        Public ReadOnly Property mDepositColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmDeposit
            End Get
        End Property

        Public ReadOnly Property mInstalmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmInstalment
            End Get
        End Property

        Public ReadOnly Property nNoOfInstalementsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnNoOfInstalements
            End Get
        End Property

        Public ReadOnly Property mQuoteAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmQuoteAmt
            End Get
        End Property

        Public ReadOnly Property mQuoteDepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmQuoteDep
            End Get
        End Property

        Public ReadOnly Property tTariffCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTariffCode
            End Get
        End Property

        Public ReadOnly Property tLogUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntLogUser
            End Get
        End Property

        Public ReadOnly Property dLogDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndLogDate
            End Get
        End Property

        Public ReadOnly Property tSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSource
            End Get
        End Property

        Public ReadOnly Property dQuoteDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndQuoteDate
            End Get
        End Property

        Public ReadOnly Property mQuoteNoOfInstallmentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmQuoteNoOfInstallments
            End Get
        End Property

        Public ReadOnly Property mQuoteInstalmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmQuoteInstalment
            End Get
        End Property

        Public ReadOnly Property tPrevDeductColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPrevDeduct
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

        Public ReadOnly Property tStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntStatus
            End Get
        End Property

        Public ReadOnly Property DependantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDependant
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnFK_MemberID = MyBase.Columns("FK_MemberID")
            Me.columnFK_DependantID = MyBase.Columns("FK_DependantID")
            Me.columnFK_MHCPID = MyBase.Columns("FK_MHCPID")
            Me.columntAuth = MyBase.Columns("tAuth")
            Me.columnmAmount = MyBase.Columns("mAmount")
            Me.columnmDeposit = MyBase.Columns("mDeposit")
            Me.columnmInstalment = MyBase.Columns("mInstalment")
            Me.columnnNoOfInstalements = MyBase.Columns("nNoOfInstalements")
            Me.columnmQuoteAmt = MyBase.Columns("mQuoteAmt")
            Me.columnmQuoteDep = MyBase.Columns("mQuoteDep")
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columntLogUser = MyBase.Columns("tLogUser")
            Me.columndLogDate = MyBase.Columns("dLogDate")
            Me.columntSource = MyBase.Columns("tSource")
            Me.columndQuoteDate = MyBase.Columns("dQuoteDate")
            Me.columnmQuoteNoOfInstallments = MyBase.Columns("mQuoteNoOfInstallments")
            Me.columnmQuoteInstalment = MyBase.Columns("mQuoteInstalment")
            Me.columntPrevDeduct = MyBase.Columns("tPrevDeduct")
            Me.columndDateFrom = MyBase.Columns("dDateFrom")
            Me.columndDateTo = MyBase.Columns("dDateTo")
            Me.columntStatus = MyBase.Columns("tStatus")
            Me.columntStatusDate = MyBase.Columns("tStatusDate")
            Me.columntBatchNo = MyBase.Columns("tBatchNo")
            Me.columnDependant = MyBase.Columns("Dependant")
        End Sub

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnFK_MemberID = New Global.System.Data.DataColumn("FK_MemberID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_MemberID)
            Me.columnFK_DependantID = New Global.System.Data.DataColumn("FK_DependantID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_DependantID)
            Me.columnFK_MHCPID = New Global.System.Data.DataColumn("FK_MHCPID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_MHCPID)
            Me.columntAuth = New Global.System.Data.DataColumn("tAuth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntAuth)
            Me.columnmAmount = New Global.System.Data.DataColumn("mAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmAmount)
            Me.columnmDeposit = New Global.System.Data.DataColumn("mDeposit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmDeposit)
            Me.columnmInstalment = New Global.System.Data.DataColumn("mInstalment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmInstalment)
            Me.columnnNoOfInstalements = New Global.System.Data.DataColumn("nNoOfInstalements", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNoOfInstalements)
            Me.columnmQuoteAmt = New Global.System.Data.DataColumn("mQuoteAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmQuoteAmt)
            Me.columnmQuoteDep = New Global.System.Data.DataColumn("mQuoteDep", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmQuoteDep)
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
            Me.columntLogUser = New Global.System.Data.DataColumn("tLogUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLogUser)
            Me.columndLogDate = New Global.System.Data.DataColumn("dLogDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndLogDate)
            Me.columntSource = New Global.System.Data.DataColumn("tSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSource)
            Me.columndQuoteDate = New Global.System.Data.DataColumn("dQuoteDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndQuoteDate)
            Me.columnmQuoteNoOfInstallments = New Global.System.Data.DataColumn("mQuoteNoOfInstallments", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmQuoteNoOfInstallments)
            Me.columnmQuoteInstalment = New Global.System.Data.DataColumn("mQuoteInstalment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmQuoteInstalment)
            Me.columntPrevDeduct = New Global.System.Data.DataColumn("tPrevDeduct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPrevDeduct)
            Me.columndDateFrom = New Global.System.Data.DataColumn("dDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDateFrom)
            Me.columndDateTo = New Global.System.Data.DataColumn("dDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDateTo)
            Me.columntStatus = New Global.System.Data.DataColumn("tStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntStatus)
            Me.columntStatusDate = New Global.System.Data.DataColumn("tStatusDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntStatusDate)
            Me.columntBatchNo = New Global.System.Data.DataColumn("tBatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBatchNo)
            Me.columnDependant = New Global.System.Data.DataColumn("Dependant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDependant)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnFK_MemberID.AllowDBNull = false
            Me.columnFK_DependantID.AllowDBNull = false
            Me.columnFK_MHCPID.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblMemOrthodonticsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblMemOrthodonticsRow)
        End Function

    End Class

    Partial Public Class tblAuthorityDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblAuthorityRow)

        Private columnid As Global.System.Data.DataColumn
        Private columnFK_MemberID As Global.System.Data.DataColumn
        Private columnFK_DependantID As Global.System.Data.DataColumn
        Private columntAuthNo As Global.System.Data.DataColumn
        Private columntRefPractice As Global.System.Data.DataColumn
        Private columntPrimDiagnoses As Global.System.Data.DataColumn
        Private columntSecDiagnoses As Global.System.Data.DataColumn
        Private columntAddDiagnoses As Global.System.Data.DataColumn
        Private columntPrimProc As Global.System.Data.DataColumn
        Private columntSecProc As Global.System.Data.DataColumn
        Private columntAddProc As Global.System.Data.DataColumn
        Private columndAdmitDate As Global.System.Data.DataColumn
        Private columndDisDate As Global.System.Data.DataColumn
        Private columndIODDate As Global.System.Data.DataColumn
        Private columntAuthType As Global.System.Data.DataColumn
        Private columntLOS_1 As Global.System.Data.DataColumn
        Private columndLOS_1 As Global.System.Data.DataColumn
        Private columnt_LOS_2 As Global.System.Data.DataColumn
        Private columndLOS_2 As Global.System.Data.DataColumn
        Private columntLOS_3 As Global.System.Data.DataColumn
        Private columndLOS_3 As Global.System.Data.DataColumn
        Private columnnLenght As Global.System.Data.DataColumn
        Private columndAmount As Global.System.Data.DataColumn
        Private columndTotAmount As Global.System.Data.DataColumn
        Private columntNotes As Global.System.Data.DataColumn
        Private columntStatus As Global.System.Data.DataColumn
        Private columntReason As Global.System.Data.DataColumn
        Private columntUser As Global.System.Data.DataColumn
        Private columndLogDate As Global.System.Data.DataColumn
        Private columntMachine As Global.System.Data.DataColumn
        Private columntToothNo As Global.System.Data.DataColumn
        Private columntAttendingPractice As Global.System.Data.DataColumn
        Private columntSource As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblAuthority"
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

        Public ReadOnly Property tAttendingPracticeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntAttendingPractice
            End Get
        End Property

        Public ReadOnly Property tSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSource
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnFK_MemberID = MyBase.Columns("FK_MemberID")
            Me.columnFK_DependantID = MyBase.Columns("FK_DependantID")
            Me.columntAuthNo = MyBase.Columns("tAuthNo")
            Me.columntRefPractice = MyBase.Columns("tRefPractice")
            Me.columntPrimDiagnoses = MyBase.Columns("tPrimDiagnoses")
            Me.columntSecDiagnoses = MyBase.Columns("tSecDiagnoses")
            Me.columntAddDiagnoses = MyBase.Columns("tAddDiagnoses")
            Me.columntPrimProc = MyBase.Columns("tPrimProc")
            Me.columntSecProc = MyBase.Columns("tSecProc")
            Me.columntAddProc = MyBase.Columns("tAddProc")
            Me.columndAdmitDate = MyBase.Columns("dAdmitDate")
            Me.columndDisDate = MyBase.Columns("dDisDate")
            Me.columndIODDate = MyBase.Columns("dIODDate")
            Me.columntAuthType = MyBase.Columns("tAuthType")
            Me.columntLOS_1 = MyBase.Columns("tLOS_1")
            Me.columndLOS_1 = MyBase.Columns("dLOS_1")
            Me.columnt_LOS_2 = MyBase.Columns("t_LOS_2")
            Me.columndLOS_2 = MyBase.Columns("dLOS_2")
            Me.columntLOS_3 = MyBase.Columns("tLOS_3")
            Me.columndLOS_3 = MyBase.Columns("dLOS_3")
            Me.columnnLenght = MyBase.Columns("nLenght")
            Me.columndAmount = MyBase.Columns("dAmount")
            Me.columndTotAmount = MyBase.Columns("dTotAmount")
            Me.columntNotes = MyBase.Columns("tNotes")
            Me.columntStatus = MyBase.Columns("tStatus")
            Me.columntReason = MyBase.Columns("tReason")
            Me.columntUser = MyBase.Columns("tUser")
            Me.columndLogDate = MyBase.Columns("dLogDate")
            Me.columntMachine = MyBase.Columns("tMachine")
            Me.columntToothNo = MyBase.Columns("tToothNo")
            Me.columntAttendingPractice = MyBase.Columns("tAttendingPractice")
            Me.columntSource = MyBase.Columns("tSource")
        End Sub

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnFK_MemberID = New Global.System.Data.DataColumn("FK_MemberID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_MemberID)
            Me.columnFK_DependantID = New Global.System.Data.DataColumn("FK_DependantID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_DependantID)
            Me.columntAuthNo = New Global.System.Data.DataColumn("tAuthNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntAuthNo)
            Me.columntRefPractice = New Global.System.Data.DataColumn("tRefPractice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntRefPractice)
            Me.columntPrimDiagnoses = New Global.System.Data.DataColumn("tPrimDiagnoses", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPrimDiagnoses)
            Me.columntSecDiagnoses = New Global.System.Data.DataColumn("tSecDiagnoses", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSecDiagnoses)
            Me.columntAddDiagnoses = New Global.System.Data.DataColumn("tAddDiagnoses", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntAddDiagnoses)
            Me.columntPrimProc = New Global.System.Data.DataColumn("tPrimProc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPrimProc)
            Me.columntSecProc = New Global.System.Data.DataColumn("tSecProc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSecProc)
            Me.columntAddProc = New Global.System.Data.DataColumn("tAddProc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntAddProc)
            Me.columndAdmitDate = New Global.System.Data.DataColumn("dAdmitDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndAdmitDate)
            Me.columndDisDate = New Global.System.Data.DataColumn("dDisDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDisDate)
            Me.columndIODDate = New Global.System.Data.DataColumn("dIODDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndIODDate)
            Me.columntAuthType = New Global.System.Data.DataColumn("tAuthType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntAuthType)
            Me.columntLOS_1 = New Global.System.Data.DataColumn("tLOS_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLOS_1)
            Me.columndLOS_1 = New Global.System.Data.DataColumn("dLOS_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndLOS_1)
            Me.columnt_LOS_2 = New Global.System.Data.DataColumn("t_LOS_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_LOS_2)
            Me.columndLOS_2 = New Global.System.Data.DataColumn("dLOS_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndLOS_2)
            Me.columntLOS_3 = New Global.System.Data.DataColumn("tLOS_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLOS_3)
            Me.columndLOS_3 = New Global.System.Data.DataColumn("dLOS_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndLOS_3)
            Me.columnnLenght = New Global.System.Data.DataColumn("nLenght", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLenght)
            Me.columndAmount = New Global.System.Data.DataColumn("dAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndAmount)
            Me.columndTotAmount = New Global.System.Data.DataColumn("dTotAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndTotAmount)
            Me.columntNotes = New Global.System.Data.DataColumn("tNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntNotes)
            Me.columntStatus = New Global.System.Data.DataColumn("tStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntStatus)
            Me.columntReason = New Global.System.Data.DataColumn("tReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntReason)
            Me.columntUser = New Global.System.Data.DataColumn("tUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntUser)
            Me.columndLogDate = New Global.System.Data.DataColumn("dLogDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndLogDate)
            Me.columntMachine = New Global.System.Data.DataColumn("tMachine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMachine)
            Me.columntToothNo = New Global.System.Data.DataColumn("tToothNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntToothNo)
            Me.columntAttendingPractice = New Global.System.Data.DataColumn("tAttendingPractice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntAttendingPractice)
            Me.columntSource = New Global.System.Data.DataColumn("tSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSource)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnFK_MemberID.AllowDBNull = false
            Me.columnFK_DependantID.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblAuthorityRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblAuthorityRow)
        End Function

    End Class

    Partial Public Class lstAuthorityDetailsDataTable

        Private columntToothNo As Global.System.Data.DataColumn
        Private columntStatus As Global.System.Data.DataColumn
        Private columntUser As Global.System.Data.DataColumn
        Private columntNames As Global.System.Data.DataColumn
        Private columntSurname As Global.System.Data.DataColumn
        Private columntInitials As Global.System.Data.DataColumn
        Private columnExpr1 As Global.System.Data.DataColumn
        Private columnExpr2 As Global.System.Data.DataColumn
        Private columntTitle As Global.System.Data.DataColumn
        Private columnnPracNo As Global.System.Data.DataColumn
        Private columntMemNumber As Global.System.Data.DataColumn
        Private columnnDepId As Global.System.Data.DataColumn
        Private columnPA_Number As Global.System.Data.DataColumn
        Private columntMemberNo As Global.System.Data.DataColumn
        Private columntPracticeNo As Global.System.Data.DataColumn
        Private columntRefNo As Global.System.Data.DataColumn
        Private columntProvPlan As Global.System.Data.DataColumn
        Private columntOption As Global.System.Data.DataColumn
        Private columntTreatingPracNo As Global.System.Data.DataColumn
        Private columnnLineNo As Global.System.Data.DataColumn
        Private columntDepNo As Global.System.Data.DataColumn
        Private columntDepName As Global.System.Data.DataColumn
        Private columndServIn As Global.System.Data.DataColumn
        Private columntTariffCode As Global.System.Data.DataColumn
        Private columnnUnits As Global.System.Data.DataColumn
        Private columntICD As Global.System.Data.DataColumn
        Private columnExpr3 As Global.System.Data.DataColumn
        Private columntLineAmt As Global.System.Data.DataColumn
        Private columnExpr4 As Global.System.Data.DataColumn
        Private columndUpdateDate As Global.System.Data.DataColumn
        Private columnbErr As Global.System.Data.DataColumn
        Private columnnLineAmt_Benefit As Global.System.Data.DataColumn
        Private columnFK_MemberID As Global.System.Data.DataColumn
        Private columnFK_SchemeID As Global.System.Data.DataColumn
        Private columnFK_MemberDetailID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "lstAuthorityDetails"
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

        Public ReadOnly Property tToothNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntToothNo
            End Get
        End Property

        Public ReadOnly Property tStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntStatus
            End Get
        End Property

        Public ReadOnly Property tUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntUser
            End Get
        End Property

        Public ReadOnly Property tNamesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntNames
            End Get
        End Property

        Public ReadOnly Property tSurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSurname
            End Get
        End Property

    End Class

    Partial Public Class lstClaimPatientHistoryDataTable

        Private columntBatchNo As Global.System.Data.DataColumn
        Private columntClaimNo As Global.System.Data.DataColumn
        Private columntMemberNo As Global.System.Data.DataColumn
        Private columntPracticeNo As Global.System.Data.DataColumn
        Private columnnUnits As Global.System.Data.DataColumn
        Private columnnTotAmt As Global.System.Data.DataColumn
        Private columnnLineAmtTot As Global.System.Data.DataColumn
        Private columntInBalance As Global.System.Data.DataColumn
        Private columntLastUser As Global.System.Data.DataColumn
        Private columnnLineNo As Global.System.Data.DataColumn
        Private columntDepNo As Global.System.Data.DataColumn
        Private columntDepName As Global.System.Data.DataColumn
        Private columndServIn As Global.System.Data.DataColumn
        Private columntTariffCode As Global.System.Data.DataColumn
        Private columntLineAmt As Global.System.Data.DataColumn
        Private columnnLineAmt_Member As Global.System.Data.DataColumn
        Private columnnLineAmt_Benefit As Global.System.Data.DataColumn
        Private columndUpdateDate As Global.System.Data.DataColumn
        Private columndLastUpdate As Global.System.Data.DataColumn
        Private columnHeaderID As Global.System.Data.DataColumn
        Private columnDetailsID As Global.System.Data.DataColumn
        Private columntToothNo As Global.System.Data.DataColumn
        Private columnFK_SchemeID As Global.System.Data.DataColumn
        Private columntSchemeName As Global.System.Data.DataColumn
        Private columnType_Procedure As Global.System.Data.DataColumn
        Private columnbErr As Global.System.Data.DataColumn

        Public Event lstClaimPatientHistoryRowChanging As lstClaimPatientHistoryRowChangeEventHandler
        Public Event lstClaimPatientHistoryRowChanged As lstClaimPatientHistoryRowChangeEventHandler
        Public Event lstClaimPatientHistoryRowDeleting As lstClaimPatientHistoryRowChangeEventHandler
        Public Event lstClaimPatientHistoryRowDeleted As lstClaimPatientHistoryRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "lstClaimPatientHistory"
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
            Me.columntBatchNo = MyBase.Columns("tBatchNo")
            Me.columntClaimNo = MyBase.Columns("tClaimNo")
            Me.columntMemberNo = MyBase.Columns("tMemberNo")
            Me.columntPracticeNo = MyBase.Columns("tPracticeNo")
            Me.columnnUnits = MyBase.Columns("nUnits")
            Me.columnnTotAmt = MyBase.Columns("nTotAmt")
            Me.columnnLineAmtTot = MyBase.Columns("nLineAmtTot")
            Me.columntInBalance = MyBase.Columns("tInBalance")
            Me.columntLastUser = MyBase.Columns("tLastUser")
            Me.columnnLineNo = MyBase.Columns("nLineNo")
            Me.columntDepNo = MyBase.Columns("tDepNo")
            Me.columntDepName = MyBase.Columns("tDepName")
            Me.columndServIn = MyBase.Columns("dServIn")
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columntLineAmt = MyBase.Columns("tLineAmt")
            Me.columnnLineAmt_Member = MyBase.Columns("nLineAmt_Member")
            Me.columnnLineAmt_Benefit = MyBase.Columns("nLineAmt_Benefit")
            Me.columndUpdateDate = MyBase.Columns("dUpdateDate")
            Me.columndLastUpdate = MyBase.Columns("dLastUpdate")
            Me.columnHeaderID = MyBase.Columns("HeaderID")
            Me.columnDetailsID = MyBase.Columns("DetailsID")
            Me.columntToothNo = MyBase.Columns("tToothNo")
            Me.columnFK_SchemeID = MyBase.Columns("FK_SchemeID")
            Me.columntSchemeName = MyBase.Columns("tSchemeName")
            Me.columnType_Procedure = MyBase.Columns("Type_Procedure")
            Me.columnbErr = MyBase.Columns("bErr")
        End Sub

    End Class

End Class
